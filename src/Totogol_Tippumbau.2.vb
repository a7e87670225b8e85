Option Strict Off
Option Explicit On

Partial Public Class Totogol_Tippumbau
	Inherits System.Windows.Forms.Form
#Region "FormIcon"

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Totogol_Tippumbau))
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
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.RadioButton80 = New System.Windows.Forms.RadioButton()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.RadioButton81 = New System.Windows.Forms.RadioButton()
        Me.RadioButton82 = New System.Windows.Forms.RadioButton()
        Me.RadioButton83 = New System.Windows.Forms.RadioButton()
        Me.RadioButton84 = New System.Windows.Forms.RadioButton()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.RadioButton85 = New System.Windows.Forms.RadioButton()
        Me.RadioButton86 = New System.Windows.Forms.RadioButton()
        Me.RadioButton87 = New System.Windows.Forms.RadioButton()
        Me.RadioButton88 = New System.Windows.Forms.RadioButton()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RadioButton89 = New System.Windows.Forms.RadioButton()
        Me.RadioButton90 = New System.Windows.Forms.RadioButton()
        Me.RadioButton91 = New System.Windows.Forms.RadioButton()
        Me.RadioButton92 = New System.Windows.Forms.RadioButton()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.RadioButton93 = New System.Windows.Forms.RadioButton()
        Me.RadioButton94 = New System.Windows.Forms.RadioButton()
        Me.RadioButton95 = New System.Windows.Forms.RadioButton()
        Me.RadioButton96 = New System.Windows.Forms.RadioButton()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.RadioButton97 = New System.Windows.Forms.RadioButton()
        Me.RadioButton98 = New System.Windows.Forms.RadioButton()
        Me.RadioButton99 = New System.Windows.Forms.RadioButton()
        Me.RadioButton100 = New System.Windows.Forms.RadioButton()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.RadioButton101 = New System.Windows.Forms.RadioButton()
        Me.RadioButton102 = New System.Windows.Forms.RadioButton()
        Me.RadioButton103 = New System.Windows.Forms.RadioButton()
        Me.RadioButton104 = New System.Windows.Forms.RadioButton()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.RadioButton105 = New System.Windows.Forms.RadioButton()
        Me.RadioButton106 = New System.Windows.Forms.RadioButton()
        Me.RadioButton107 = New System.Windows.Forms.RadioButton()
        Me.RadioButton108 = New System.Windows.Forms.RadioButton()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.RadioButton109 = New System.Windows.Forms.RadioButton()
        Me.RadioButton110 = New System.Windows.Forms.RadioButton()
        Me.RadioButton111 = New System.Windows.Forms.RadioButton()
        Me.RadioButton112 = New System.Windows.Forms.RadioButton()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.RadioButton113 = New System.Windows.Forms.RadioButton()
        Me.RadioButton114 = New System.Windows.Forms.RadioButton()
        Me.RadioButton115 = New System.Windows.Forms.RadioButton()
        Me.RadioButton116 = New System.Windows.Forms.RadioButton()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.RadioButton117 = New System.Windows.Forms.RadioButton()
        Me.RadioButton118 = New System.Windows.Forms.RadioButton()
        Me.RadioButton119 = New System.Windows.Forms.RadioButton()
        Me.RadioButton120 = New System.Windows.Forms.RadioButton()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.RadioButton121 = New System.Windows.Forms.RadioButton()
        Me.RadioButton122 = New System.Windows.Forms.RadioButton()
        Me.RadioButton123 = New System.Windows.Forms.RadioButton()
        Me.RadioButton124 = New System.Windows.Forms.RadioButton()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.RadioButton128 = New System.Windows.Forms.RadioButton()
        Me.RadioButton127 = New System.Windows.Forms.RadioButton()
        Me.RadioButton125 = New System.Windows.Forms.RadioButton()
        Me.RadioButton126 = New System.Windows.Forms.RadioButton()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.RadioButton129 = New System.Windows.Forms.RadioButton()
        Me.RadioButton130 = New System.Windows.Forms.RadioButton()
        Me.RadioButton131 = New System.Windows.Forms.RadioButton()
        Me.RadioButton132 = New System.Windows.Forms.RadioButton()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.RadioButton133 = New System.Windows.Forms.RadioButton()
        Me.RadioButton134 = New System.Windows.Forms.RadioButton()
        Me.RadioButton135 = New System.Windows.Forms.RadioButton()
        Me.RadioButton136 = New System.Windows.Forms.RadioButton()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.RadioButton137 = New System.Windows.Forms.RadioButton()
        Me.RadioButton138 = New System.Windows.Forms.RadioButton()
        Me.RadioButton139 = New System.Windows.Forms.RadioButton()
        Me.RadioButton140 = New System.Windows.Forms.RadioButton()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.RadioButton141 = New System.Windows.Forms.RadioButton()
        Me.RadioButton142 = New System.Windows.Forms.RadioButton()
        Me.RadioButton143 = New System.Windows.Forms.RadioButton()
        Me.RadioButton144 = New System.Windows.Forms.RadioButton()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.RadioButton145 = New System.Windows.Forms.RadioButton()
        Me.RadioButton146 = New System.Windows.Forms.RadioButton()
        Me.RadioButton147 = New System.Windows.Forms.RadioButton()
        Me.RadioButton148 = New System.Windows.Forms.RadioButton()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.RadioButton149 = New System.Windows.Forms.RadioButton()
        Me.RadioButton150 = New System.Windows.Forms.RadioButton()
        Me.RadioButton151 = New System.Windows.Forms.RadioButton()
        Me.RadioButton152 = New System.Windows.Forms.RadioButton()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.RadioButton153 = New System.Windows.Forms.RadioButton()
        Me.RadioButton154 = New System.Windows.Forms.RadioButton()
        Me.RadioButton155 = New System.Windows.Forms.RadioButton()
        Me.RadioButton156 = New System.Windows.Forms.RadioButton()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.RadioButton157 = New System.Windows.Forms.RadioButton()
        Me.RadioButton158 = New System.Windows.Forms.RadioButton()
        Me.RadioButton159 = New System.Windows.Forms.RadioButton()
        Me.RadioButton160 = New System.Windows.Forms.RadioButton()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.RadioButton161 = New System.Windows.Forms.RadioButton()
        Me.RadioButton162 = New System.Windows.Forms.RadioButton()
        Me.RadioButton163 = New System.Windows.Forms.RadioButton()
        Me.RadioButton164 = New System.Windows.Forms.RadioButton()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.RadioButton165 = New System.Windows.Forms.RadioButton()
        Me.RadioButton166 = New System.Windows.Forms.RadioButton()
        Me.RadioButton167 = New System.Windows.Forms.RadioButton()
        Me.RadioButton168 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox353 = New System.Windows.Forms.TextBox()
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
        Me.SuspendLayout()
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(296, 456)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(32, 22)
        Me.TextBox14.TabIndex = 118
        Me.TextBox14.Text = "14 :"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(296, 424)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(32, 22)
        Me.TextBox13.TabIndex = 117
        Me.TextBox13.Text = "13 :"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(296, 392)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(32, 22)
        Me.TextBox12.TabIndex = 116
        Me.TextBox12.Text = "12 :"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(296, 360)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(32, 22)
        Me.TextBox11.TabIndex = 115
        Me.TextBox11.Text = "11 :"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(296, 328)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(32, 22)
        Me.TextBox10.TabIndex = 114
        Me.TextBox10.Text = "10 :"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(296, 296)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(32, 22)
        Me.TextBox9.TabIndex = 113
        Me.TextBox9.Text = "09 :"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(296, 264)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(32, 22)
        Me.TextBox8.TabIndex = 112
        Me.TextBox8.Text = "08 :"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(296, 232)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(32, 22)
        Me.TextBox7.TabIndex = 111
        Me.TextBox7.Text = "07 :"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(296, 200)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(32, 22)
        Me.TextBox6.TabIndex = 110
        Me.TextBox6.Text = "06 :"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(296, 168)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(32, 22)
        Me.TextBox5.TabIndex = 109
        Me.TextBox5.Text = "05 :"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(296, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 22)
        Me.TextBox4.TabIndex = 108
        Me.TextBox4.Text = "04 :"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(296, 104)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 22)
        Me.TextBox3.TabIndex = 107
        Me.TextBox3.Text = "03 :"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(296, 72)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 22)
        Me.TextBox2.TabIndex = 106
        Me.TextBox2.Text = "02 :"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(296, 40)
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
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(8, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(136, 424)
        Me.ListBox1.TabIndex = 120
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(640, 56)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(264, 420)
        Me.ListBox2.TabIndex = 121
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Orange
        Me.Button46.Location = New System.Drawing.Point(640, 24)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(256, 23)
        Me.Button46.TabIndex = 122
        Me.Button46.Text = "umbauen"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Orange
        Me.Button47.Location = New System.Drawing.Point(8, 8)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(88, 23)
        Me.Button47.TabIndex = 127
        Me.Button47.Text = "aktualisieren"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(640, 480)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(264, 20)
        Me.TBAnzahlReihen2.TabIndex = 128
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen : "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(8, 480)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(136, 20)
        Me.TextBox17.TabIndex = 129
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox18.Location = New System.Drawing.Point(152, 40)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(48, 20)
        Me.TextBox18.TabIndex = 130
        Me.TextBox18.Text = "0"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox19.Location = New System.Drawing.Point(200, 40)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(48, 20)
        Me.TextBox19.TabIndex = 131
        Me.TextBox19.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox20.Location = New System.Drawing.Point(248, 40)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(48, 20)
        Me.TextBox20.TabIndex = 132
        Me.TextBox20.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox21.Location = New System.Drawing.Point(152, 72)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(48, 20)
        Me.TextBox21.TabIndex = 133
        Me.TextBox21.Text = "0"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox22.Location = New System.Drawing.Point(200, 72)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(48, 20)
        Me.TextBox22.TabIndex = 134
        Me.TextBox22.Text = "0"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox23.Location = New System.Drawing.Point(248, 72)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(48, 20)
        Me.TextBox23.TabIndex = 135
        Me.TextBox23.Text = "0"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox24.Location = New System.Drawing.Point(152, 104)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(48, 20)
        Me.TextBox24.TabIndex = 136
        Me.TextBox24.Text = "0"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox25.Location = New System.Drawing.Point(200, 104)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(48, 20)
        Me.TextBox25.TabIndex = 137
        Me.TextBox25.Text = "0"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox26.Location = New System.Drawing.Point(248, 104)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(48, 20)
        Me.TextBox26.TabIndex = 138
        Me.TextBox26.Text = "0"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox27.Location = New System.Drawing.Point(152, 136)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(48, 20)
        Me.TextBox27.TabIndex = 139
        Me.TextBox27.Text = "0"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox28.Location = New System.Drawing.Point(200, 136)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(48, 20)
        Me.TextBox28.TabIndex = 140
        Me.TextBox28.Text = "0"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox29.Location = New System.Drawing.Point(248, 136)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(48, 20)
        Me.TextBox29.TabIndex = 141
        Me.TextBox29.Text = "0"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox30.Location = New System.Drawing.Point(152, 168)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(48, 20)
        Me.TextBox30.TabIndex = 142
        Me.TextBox30.Text = "0"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox31.Location = New System.Drawing.Point(200, 168)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(48, 20)
        Me.TextBox31.TabIndex = 143
        Me.TextBox31.Text = "0"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox32.Location = New System.Drawing.Point(248, 168)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(48, 20)
        Me.TextBox32.TabIndex = 144
        Me.TextBox32.Text = "0"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox33.Location = New System.Drawing.Point(152, 200)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(48, 20)
        Me.TextBox33.TabIndex = 145
        Me.TextBox33.Text = "0"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox34.Location = New System.Drawing.Point(200, 200)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(48, 20)
        Me.TextBox34.TabIndex = 146
        Me.TextBox34.Text = "0"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox35.Location = New System.Drawing.Point(248, 200)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(48, 20)
        Me.TextBox35.TabIndex = 147
        Me.TextBox35.Text = "0"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox36.Location = New System.Drawing.Point(152, 232)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(48, 20)
        Me.TextBox36.TabIndex = 148
        Me.TextBox36.Text = "0"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox37.Location = New System.Drawing.Point(200, 232)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(48, 20)
        Me.TextBox37.TabIndex = 149
        Me.TextBox37.Text = "0"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox38.Location = New System.Drawing.Point(248, 232)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(48, 20)
        Me.TextBox38.TabIndex = 150
        Me.TextBox38.Text = "0"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox39.Location = New System.Drawing.Point(152, 264)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(48, 20)
        Me.TextBox39.TabIndex = 151
        Me.TextBox39.Text = "0"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox40.Location = New System.Drawing.Point(200, 264)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(48, 20)
        Me.TextBox40.TabIndex = 152
        Me.TextBox40.Text = "0"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox41.Location = New System.Drawing.Point(248, 264)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(48, 20)
        Me.TextBox41.TabIndex = 153
        Me.TextBox41.Text = "0"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox42.Location = New System.Drawing.Point(152, 296)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(48, 20)
        Me.TextBox42.TabIndex = 154
        Me.TextBox42.Text = "0"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox43.Location = New System.Drawing.Point(200, 296)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(48, 20)
        Me.TextBox43.TabIndex = 155
        Me.TextBox43.Text = "0"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox44.Location = New System.Drawing.Point(248, 296)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(48, 20)
        Me.TextBox44.TabIndex = 156
        Me.TextBox44.Text = "0"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox45.Location = New System.Drawing.Point(152, 328)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(48, 20)
        Me.TextBox45.TabIndex = 157
        Me.TextBox45.Text = "0"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox46.Location = New System.Drawing.Point(200, 328)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(48, 20)
        Me.TextBox46.TabIndex = 158
        Me.TextBox46.Text = "0"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox47.Location = New System.Drawing.Point(248, 328)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(48, 20)
        Me.TextBox47.TabIndex = 159
        Me.TextBox47.Text = "0"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox48.Location = New System.Drawing.Point(152, 360)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(48, 20)
        Me.TextBox48.TabIndex = 160
        Me.TextBox48.Text = "0"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox49.Location = New System.Drawing.Point(200, 360)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(48, 20)
        Me.TextBox49.TabIndex = 161
        Me.TextBox49.Text = "0"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox50.Location = New System.Drawing.Point(248, 360)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(48, 20)
        Me.TextBox50.TabIndex = 162
        Me.TextBox50.Text = "0"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox51.Location = New System.Drawing.Point(152, 392)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(48, 20)
        Me.TextBox51.TabIndex = 163
        Me.TextBox51.Text = "0"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox52.Location = New System.Drawing.Point(200, 392)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(48, 20)
        Me.TextBox52.TabIndex = 164
        Me.TextBox52.Text = "0"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox53.Location = New System.Drawing.Point(248, 392)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(48, 20)
        Me.TextBox53.TabIndex = 165
        Me.TextBox53.Text = "0"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox54.Location = New System.Drawing.Point(152, 424)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(48, 20)
        Me.TextBox54.TabIndex = 166
        Me.TextBox54.Text = "0"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox55.Location = New System.Drawing.Point(200, 424)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(48, 20)
        Me.TextBox55.TabIndex = 167
        Me.TextBox55.Text = "0"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox56.Location = New System.Drawing.Point(248, 424)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(48, 20)
        Me.TextBox56.TabIndex = 168
        Me.TextBox56.Text = "0"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox57.Location = New System.Drawing.Point(152, 456)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(48, 20)
        Me.TextBox57.TabIndex = 169
        Me.TextBox57.Text = "0"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox58.Location = New System.Drawing.Point(200, 456)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(48, 20)
        Me.TextBox58.TabIndex = 170
        Me.TextBox58.Text = "0"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox59.Location = New System.Drawing.Point(248, 456)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(48, 20)
        Me.TextBox59.TabIndex = 171
        Me.TextBox59.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(336, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox1.TabIndex = 190
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(336, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox2.TabIndex = 191
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(336, 104)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox3.TabIndex = 192
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(336, 136)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox4.TabIndex = 193
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(336, 168)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox5.TabIndex = 194
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(336, 200)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox6.TabIndex = 195
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(336, 232)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox7.TabIndex = 196
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(336, 296)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox8.TabIndex = 197
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(336, 264)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox9.TabIndex = 198
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(336, 328)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox10.TabIndex = 199
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(336, 360)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox11.TabIndex = 200
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(336, 392)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox12.TabIndex = 201
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(336, 424)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox13.TabIndex = 202
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(336, 456)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox14.TabIndex = 203
        Me.PictureBox14.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 23)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(216, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 23)
        Me.Label2.TabIndex = 206
        Me.Label2.Text = "0"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(264, 16)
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
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "RadioButton3"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Location = New System.Drawing.Point(360, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(80, 24)
        Me.Panel1.TabIndex = 3
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "RadioButton1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButton5)
        Me.Panel2.Controls.Add(Me.RadioButton6)
        Me.Panel2.Controls.Add(Me.RadioButton7)
        Me.Panel2.Controls.Add(Me.RadioButton8)
        Me.Panel2.Location = New System.Drawing.Point(448, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(80, 24)
        Me.Panel2.TabIndex = 208
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "RadioButton2"
        '
        'RadioButton6
        '
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "RadioButton3"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.Text = "RadioButton1"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.Text = "RadioButton2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton9)
        Me.Panel3.Controls.Add(Me.RadioButton10)
        Me.Panel3.Controls.Add(Me.RadioButton11)
        Me.Panel3.Controls.Add(Me.RadioButton12)
        Me.Panel3.Location = New System.Drawing.Point(536, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(80, 24)
        Me.Panel3.TabIndex = 209
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton9.TabIndex = 2
        Me.RadioButton9.Text = "RadioButton3"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "RadioButton1"
        '
        'RadioButton11
        '
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "RadioButton2"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton12.TabIndex = 2
        Me.RadioButton12.Text = "RadioButton3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButton13)
        Me.Panel4.Controls.Add(Me.RadioButton14)
        Me.Panel4.Controls.Add(Me.RadioButton15)
        Me.Panel4.Controls.Add(Me.RadioButton16)
        Me.Panel4.Location = New System.Drawing.Point(360, 72)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(80, 24)
        Me.Panel4.TabIndex = 210
        '
        'RadioButton13
        '
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "RadioButton1"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.Text = "RadioButton2"
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton15.TabIndex = 2
        Me.RadioButton15.Text = "RadioButton3"
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.Text = "RadioButton1"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButton17)
        Me.Panel5.Controls.Add(Me.RadioButton18)
        Me.Panel5.Controls.Add(Me.RadioButton19)
        Me.Panel5.Controls.Add(Me.RadioButton20)
        Me.Panel5.Location = New System.Drawing.Point(448, 72)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(80, 24)
        Me.Panel5.TabIndex = 211
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.Text = "RadioButton2"
        '
        'RadioButton18
        '
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "RadioButton3"
        '
        'RadioButton19
        '
        Me.RadioButton19.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.Text = "RadioButton1"
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton20.TabIndex = 1
        Me.RadioButton20.Text = "RadioButton2"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RadioButton21)
        Me.Panel6.Controls.Add(Me.RadioButton22)
        Me.Panel6.Controls.Add(Me.RadioButton23)
        Me.Panel6.Controls.Add(Me.RadioButton24)
        Me.Panel6.Location = New System.Drawing.Point(536, 72)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(80, 24)
        Me.Panel6.TabIndex = 212
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton21.TabIndex = 2
        Me.RadioButton21.Text = "RadioButton3"
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.Text = "RadioButton1"
        '
        'RadioButton23
        '
        Me.RadioButton23.Checked = True
        Me.RadioButton23.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "RadioButton2"
        '
        'RadioButton24
        '
        Me.RadioButton24.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton24.TabIndex = 2
        Me.RadioButton24.Text = "RadioButton3"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButton25)
        Me.Panel7.Controls.Add(Me.RadioButton26)
        Me.Panel7.Controls.Add(Me.RadioButton27)
        Me.Panel7.Controls.Add(Me.RadioButton28)
        Me.Panel7.Location = New System.Drawing.Point(360, 104)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(80, 24)
        Me.Panel7.TabIndex = 213
        '
        'RadioButton25
        '
        Me.RadioButton25.Checked = True
        Me.RadioButton25.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton25.TabIndex = 0
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "RadioButton1"
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton26.TabIndex = 1
        Me.RadioButton26.Text = "RadioButton2"
        '
        'RadioButton27
        '
        Me.RadioButton27.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton27.TabIndex = 2
        Me.RadioButton27.Text = "RadioButton3"
        '
        'RadioButton28
        '
        Me.RadioButton28.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton28.TabIndex = 0
        Me.RadioButton28.Text = "RadioButton1"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RadioButton29)
        Me.Panel8.Controls.Add(Me.RadioButton30)
        Me.Panel8.Controls.Add(Me.RadioButton31)
        Me.Panel8.Controls.Add(Me.RadioButton32)
        Me.Panel8.Location = New System.Drawing.Point(448, 104)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(80, 24)
        Me.Panel8.TabIndex = 214
        '
        'RadioButton29
        '
        Me.RadioButton29.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.Text = "RadioButton2"
        '
        'RadioButton30
        '
        Me.RadioButton30.Checked = True
        Me.RadioButton30.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton30.TabIndex = 2
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "RadioButton3"
        '
        'RadioButton31
        '
        Me.RadioButton31.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.Text = "RadioButton1"
        '
        'RadioButton32
        '
        Me.RadioButton32.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton32.TabIndex = 1
        Me.RadioButton32.Text = "RadioButton2"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RadioButton33)
        Me.Panel9.Controls.Add(Me.RadioButton34)
        Me.Panel9.Controls.Add(Me.RadioButton35)
        Me.Panel9.Controls.Add(Me.RadioButton36)
        Me.Panel9.Location = New System.Drawing.Point(536, 104)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(80, 24)
        Me.Panel9.TabIndex = 215
        '
        'RadioButton33
        '
        Me.RadioButton33.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton33.TabIndex = 2
        Me.RadioButton33.Text = "RadioButton3"
        '
        'RadioButton34
        '
        Me.RadioButton34.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton34.TabIndex = 0
        Me.RadioButton34.Text = "RadioButton1"
        '
        'RadioButton35
        '
        Me.RadioButton35.Checked = True
        Me.RadioButton35.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton35.TabIndex = 1
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "RadioButton2"
        '
        'RadioButton36
        '
        Me.RadioButton36.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton36.TabIndex = 2
        Me.RadioButton36.Text = "RadioButton3"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.RadioButton37)
        Me.Panel10.Controls.Add(Me.RadioButton38)
        Me.Panel10.Controls.Add(Me.RadioButton39)
        Me.Panel10.Controls.Add(Me.RadioButton40)
        Me.Panel10.Location = New System.Drawing.Point(360, 136)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(80, 24)
        Me.Panel10.TabIndex = 216
        '
        'RadioButton37
        '
        Me.RadioButton37.Checked = True
        Me.RadioButton37.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton37.TabIndex = 0
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "RadioButton1"
        '
        'RadioButton38
        '
        Me.RadioButton38.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton38.TabIndex = 1
        Me.RadioButton38.Text = "RadioButton2"
        '
        'RadioButton39
        '
        Me.RadioButton39.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton39.TabIndex = 2
        Me.RadioButton39.Text = "RadioButton3"
        '
        'RadioButton40
        '
        Me.RadioButton40.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton40.TabIndex = 0
        Me.RadioButton40.Text = "RadioButton1"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.RadioButton41)
        Me.Panel11.Controls.Add(Me.RadioButton42)
        Me.Panel11.Controls.Add(Me.RadioButton43)
        Me.Panel11.Controls.Add(Me.RadioButton44)
        Me.Panel11.Location = New System.Drawing.Point(448, 136)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(80, 24)
        Me.Panel11.TabIndex = 217
        '
        'RadioButton41
        '
        Me.RadioButton41.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton41.TabIndex = 1
        Me.RadioButton41.Text = "RadioButton2"
        '
        'RadioButton42
        '
        Me.RadioButton42.Checked = True
        Me.RadioButton42.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton42.TabIndex = 2
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "RadioButton3"
        '
        'RadioButton43
        '
        Me.RadioButton43.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton43.TabIndex = 0
        Me.RadioButton43.Text = "RadioButton1"
        '
        'RadioButton44
        '
        Me.RadioButton44.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton44.TabIndex = 1
        Me.RadioButton44.Text = "RadioButton2"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.RadioButton45)
        Me.Panel12.Controls.Add(Me.RadioButton46)
        Me.Panel12.Controls.Add(Me.RadioButton47)
        Me.Panel12.Controls.Add(Me.RadioButton48)
        Me.Panel12.Location = New System.Drawing.Point(536, 136)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(80, 24)
        Me.Panel12.TabIndex = 218
        '
        'RadioButton45
        '
        Me.RadioButton45.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton45.TabIndex = 2
        Me.RadioButton45.Text = "RadioButton3"
        '
        'RadioButton46
        '
        Me.RadioButton46.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton46.TabIndex = 0
        Me.RadioButton46.Text = "RadioButton1"
        '
        'RadioButton47
        '
        Me.RadioButton47.Checked = True
        Me.RadioButton47.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton47.TabIndex = 1
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "RadioButton2"
        '
        'RadioButton48
        '
        Me.RadioButton48.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton48.TabIndex = 2
        Me.RadioButton48.Text = "RadioButton3"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.RadioButton49)
        Me.Panel13.Controls.Add(Me.RadioButton50)
        Me.Panel13.Controls.Add(Me.RadioButton51)
        Me.Panel13.Controls.Add(Me.RadioButton52)
        Me.Panel13.Location = New System.Drawing.Point(360, 168)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(80, 24)
        Me.Panel13.TabIndex = 219
        '
        'RadioButton49
        '
        Me.RadioButton49.Checked = True
        Me.RadioButton49.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton49.TabIndex = 0
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "RadioButton1"
        '
        'RadioButton50
        '
        Me.RadioButton50.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton50.TabIndex = 1
        Me.RadioButton50.Text = "RadioButton2"
        '
        'RadioButton51
        '
        Me.RadioButton51.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton51.TabIndex = 2
        Me.RadioButton51.Text = "RadioButton3"
        '
        'RadioButton52
        '
        Me.RadioButton52.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton52.TabIndex = 0
        Me.RadioButton52.Text = "RadioButton1"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RadioButton53)
        Me.Panel14.Controls.Add(Me.RadioButton54)
        Me.Panel14.Controls.Add(Me.RadioButton55)
        Me.Panel14.Controls.Add(Me.RadioButton56)
        Me.Panel14.Location = New System.Drawing.Point(448, 168)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(80, 24)
        Me.Panel14.TabIndex = 220
        '
        'RadioButton53
        '
        Me.RadioButton53.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton53.TabIndex = 1
        Me.RadioButton53.Text = "RadioButton2"
        '
        'RadioButton54
        '
        Me.RadioButton54.Checked = True
        Me.RadioButton54.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton54.TabIndex = 2
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "RadioButton3"
        '
        'RadioButton55
        '
        Me.RadioButton55.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton55.TabIndex = 0
        Me.RadioButton55.Text = "RadioButton1"
        '
        'RadioButton56
        '
        Me.RadioButton56.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton56.TabIndex = 1
        Me.RadioButton56.Text = "RadioButton2"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.RadioButton57)
        Me.Panel15.Controls.Add(Me.RadioButton58)
        Me.Panel15.Controls.Add(Me.RadioButton59)
        Me.Panel15.Controls.Add(Me.RadioButton60)
        Me.Panel15.Location = New System.Drawing.Point(536, 168)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(80, 24)
        Me.Panel15.TabIndex = 221
        '
        'RadioButton57
        '
        Me.RadioButton57.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton57.TabIndex = 2
        Me.RadioButton57.Text = "RadioButton3"
        '
        'RadioButton58
        '
        Me.RadioButton58.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton58.TabIndex = 0
        Me.RadioButton58.Text = "RadioButton1"
        '
        'RadioButton59
        '
        Me.RadioButton59.Checked = True
        Me.RadioButton59.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton59.TabIndex = 1
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "RadioButton2"
        '
        'RadioButton60
        '
        Me.RadioButton60.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton60.TabIndex = 2
        Me.RadioButton60.Text = "RadioButton3"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.RadioButton61)
        Me.Panel16.Controls.Add(Me.RadioButton62)
        Me.Panel16.Controls.Add(Me.RadioButton63)
        Me.Panel16.Controls.Add(Me.RadioButton64)
        Me.Panel16.Location = New System.Drawing.Point(360, 200)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(80, 24)
        Me.Panel16.TabIndex = 222
        '
        'RadioButton61
        '
        Me.RadioButton61.Checked = True
        Me.RadioButton61.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton61.TabIndex = 0
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "RadioButton1"
        '
        'RadioButton62
        '
        Me.RadioButton62.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton62.TabIndex = 1
        Me.RadioButton62.Text = "RadioButton2"
        '
        'RadioButton63
        '
        Me.RadioButton63.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton63.TabIndex = 2
        Me.RadioButton63.Text = "RadioButton3"
        '
        'RadioButton64
        '
        Me.RadioButton64.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton64.TabIndex = 0
        Me.RadioButton64.Text = "RadioButton1"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.RadioButton65)
        Me.Panel17.Controls.Add(Me.RadioButton66)
        Me.Panel17.Controls.Add(Me.RadioButton67)
        Me.Panel17.Controls.Add(Me.RadioButton68)
        Me.Panel17.Location = New System.Drawing.Point(448, 200)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(80, 24)
        Me.Panel17.TabIndex = 223
        '
        'RadioButton65
        '
        Me.RadioButton65.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton65.TabIndex = 1
        Me.RadioButton65.Text = "RadioButton2"
        '
        'RadioButton66
        '
        Me.RadioButton66.Checked = True
        Me.RadioButton66.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton66.TabIndex = 2
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.Text = "RadioButton3"
        '
        'RadioButton67
        '
        Me.RadioButton67.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton67.TabIndex = 0
        Me.RadioButton67.Text = "RadioButton1"
        '
        'RadioButton68
        '
        Me.RadioButton68.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton68.TabIndex = 1
        Me.RadioButton68.Text = "RadioButton2"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.RadioButton69)
        Me.Panel18.Controls.Add(Me.RadioButton70)
        Me.Panel18.Controls.Add(Me.RadioButton71)
        Me.Panel18.Controls.Add(Me.RadioButton72)
        Me.Panel18.Location = New System.Drawing.Point(536, 200)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(80, 24)
        Me.Panel18.TabIndex = 224
        '
        'RadioButton69
        '
        Me.RadioButton69.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton69.TabIndex = 2
        Me.RadioButton69.Text = "RadioButton3"
        '
        'RadioButton70
        '
        Me.RadioButton70.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton70.TabIndex = 0
        Me.RadioButton70.Text = "RadioButton1"
        '
        'RadioButton71
        '
        Me.RadioButton71.Checked = True
        Me.RadioButton71.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton71.TabIndex = 1
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "RadioButton2"
        '
        'RadioButton72
        '
        Me.RadioButton72.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton72.TabIndex = 2
        Me.RadioButton72.Text = "RadioButton3"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.RadioButton73)
        Me.Panel19.Controls.Add(Me.RadioButton74)
        Me.Panel19.Controls.Add(Me.RadioButton75)
        Me.Panel19.Controls.Add(Me.RadioButton76)
        Me.Panel19.Location = New System.Drawing.Point(360, 232)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(80, 24)
        Me.Panel19.TabIndex = 225
        '
        'RadioButton73
        '
        Me.RadioButton73.Checked = True
        Me.RadioButton73.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton73.TabIndex = 0
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "RadioButton1"
        '
        'RadioButton74
        '
        Me.RadioButton74.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton74.TabIndex = 1
        Me.RadioButton74.Text = "RadioButton2"
        '
        'RadioButton75
        '
        Me.RadioButton75.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton75.TabIndex = 2
        Me.RadioButton75.Text = "RadioButton3"
        '
        'RadioButton76
        '
        Me.RadioButton76.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton76.TabIndex = 0
        Me.RadioButton76.Text = "RadioButton1"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.RadioButton77)
        Me.Panel20.Controls.Add(Me.RadioButton78)
        Me.Panel20.Controls.Add(Me.RadioButton79)
        Me.Panel20.Controls.Add(Me.RadioButton80)
        Me.Panel20.Location = New System.Drawing.Point(448, 232)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(80, 24)
        Me.Panel20.TabIndex = 226
        '
        'RadioButton77
        '
        Me.RadioButton77.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton77.TabIndex = 1
        Me.RadioButton77.Text = "RadioButton2"
        '
        'RadioButton78
        '
        Me.RadioButton78.Checked = True
        Me.RadioButton78.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton78.TabIndex = 2
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.Text = "RadioButton3"
        '
        'RadioButton79
        '
        Me.RadioButton79.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton79.TabIndex = 0
        Me.RadioButton79.Text = "RadioButton1"
        '
        'RadioButton80
        '
        Me.RadioButton80.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton80.TabIndex = 1
        Me.RadioButton80.Text = "RadioButton2"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.RadioButton81)
        Me.Panel21.Controls.Add(Me.RadioButton82)
        Me.Panel21.Controls.Add(Me.RadioButton83)
        Me.Panel21.Controls.Add(Me.RadioButton84)
        Me.Panel21.Location = New System.Drawing.Point(536, 232)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(80, 24)
        Me.Panel21.TabIndex = 227
        '
        'RadioButton81
        '
        Me.RadioButton81.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton81.TabIndex = 2
        Me.RadioButton81.Text = "RadioButton3"
        '
        'RadioButton82
        '
        Me.RadioButton82.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton82.TabIndex = 0
        Me.RadioButton82.Text = "RadioButton1"
        '
        'RadioButton83
        '
        Me.RadioButton83.Checked = True
        Me.RadioButton83.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton83.TabIndex = 1
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.Text = "RadioButton2"
        '
        'RadioButton84
        '
        Me.RadioButton84.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton84.TabIndex = 2
        Me.RadioButton84.Text = "RadioButton3"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.RadioButton85)
        Me.Panel22.Controls.Add(Me.RadioButton86)
        Me.Panel22.Controls.Add(Me.RadioButton87)
        Me.Panel22.Controls.Add(Me.RadioButton88)
        Me.Panel22.Location = New System.Drawing.Point(360, 264)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(80, 24)
        Me.Panel22.TabIndex = 228
        '
        'RadioButton85
        '
        Me.RadioButton85.Checked = True
        Me.RadioButton85.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton85.TabIndex = 0
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "RadioButton1"
        '
        'RadioButton86
        '
        Me.RadioButton86.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton86.TabIndex = 1
        Me.RadioButton86.Text = "RadioButton2"
        '
        'RadioButton87
        '
        Me.RadioButton87.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton87.TabIndex = 2
        Me.RadioButton87.Text = "RadioButton3"
        '
        'RadioButton88
        '
        Me.RadioButton88.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton88.TabIndex = 0
        Me.RadioButton88.Text = "RadioButton1"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.RadioButton89)
        Me.Panel23.Controls.Add(Me.RadioButton90)
        Me.Panel23.Controls.Add(Me.RadioButton91)
        Me.Panel23.Controls.Add(Me.RadioButton92)
        Me.Panel23.Location = New System.Drawing.Point(448, 264)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(80, 24)
        Me.Panel23.TabIndex = 229
        '
        'RadioButton89
        '
        Me.RadioButton89.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton89.TabIndex = 1
        Me.RadioButton89.Text = "RadioButton2"
        '
        'RadioButton90
        '
        Me.RadioButton90.Checked = True
        Me.RadioButton90.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton90.TabIndex = 2
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.Text = "RadioButton3"
        '
        'RadioButton91
        '
        Me.RadioButton91.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton91.TabIndex = 0
        Me.RadioButton91.Text = "RadioButton1"
        '
        'RadioButton92
        '
        Me.RadioButton92.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton92.TabIndex = 1
        Me.RadioButton92.Text = "RadioButton2"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.RadioButton93)
        Me.Panel24.Controls.Add(Me.RadioButton94)
        Me.Panel24.Controls.Add(Me.RadioButton95)
        Me.Panel24.Controls.Add(Me.RadioButton96)
        Me.Panel24.Location = New System.Drawing.Point(536, 264)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(80, 24)
        Me.Panel24.TabIndex = 230
        '
        'RadioButton93
        '
        Me.RadioButton93.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton93.TabIndex = 2
        Me.RadioButton93.Text = "RadioButton3"
        '
        'RadioButton94
        '
        Me.RadioButton94.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton94.TabIndex = 0
        Me.RadioButton94.Text = "RadioButton1"
        '
        'RadioButton95
        '
        Me.RadioButton95.Checked = True
        Me.RadioButton95.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton95.TabIndex = 1
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.Text = "RadioButton2"
        '
        'RadioButton96
        '
        Me.RadioButton96.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton96.TabIndex = 2
        Me.RadioButton96.Text = "RadioButton3"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.RadioButton97)
        Me.Panel25.Controls.Add(Me.RadioButton98)
        Me.Panel25.Controls.Add(Me.RadioButton99)
        Me.Panel25.Controls.Add(Me.RadioButton100)
        Me.Panel25.Location = New System.Drawing.Point(360, 296)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(80, 24)
        Me.Panel25.TabIndex = 231
        '
        'RadioButton97
        '
        Me.RadioButton97.Checked = True
        Me.RadioButton97.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton97.TabIndex = 0
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.Text = "RadioButton1"
        '
        'RadioButton98
        '
        Me.RadioButton98.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton98.TabIndex = 1
        Me.RadioButton98.Text = "RadioButton2"
        '
        'RadioButton99
        '
        Me.RadioButton99.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton99.TabIndex = 2
        Me.RadioButton99.Text = "RadioButton3"
        '
        'RadioButton100
        '
        Me.RadioButton100.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton100.TabIndex = 0
        Me.RadioButton100.Text = "RadioButton1"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.RadioButton101)
        Me.Panel26.Controls.Add(Me.RadioButton102)
        Me.Panel26.Controls.Add(Me.RadioButton103)
        Me.Panel26.Controls.Add(Me.RadioButton104)
        Me.Panel26.Location = New System.Drawing.Point(448, 296)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(80, 24)
        Me.Panel26.TabIndex = 232
        '
        'RadioButton101
        '
        Me.RadioButton101.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton101.TabIndex = 1
        Me.RadioButton101.Text = "RadioButton2"
        '
        'RadioButton102
        '
        Me.RadioButton102.Checked = True
        Me.RadioButton102.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton102.TabIndex = 2
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.Text = "RadioButton3"
        '
        'RadioButton103
        '
        Me.RadioButton103.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton103.TabIndex = 0
        Me.RadioButton103.Text = "RadioButton1"
        '
        'RadioButton104
        '
        Me.RadioButton104.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton104.TabIndex = 1
        Me.RadioButton104.Text = "RadioButton2"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.RadioButton105)
        Me.Panel27.Controls.Add(Me.RadioButton106)
        Me.Panel27.Controls.Add(Me.RadioButton107)
        Me.Panel27.Controls.Add(Me.RadioButton108)
        Me.Panel27.Location = New System.Drawing.Point(536, 296)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(80, 24)
        Me.Panel27.TabIndex = 233
        '
        'RadioButton105
        '
        Me.RadioButton105.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton105.TabIndex = 2
        Me.RadioButton105.Text = "RadioButton3"
        '
        'RadioButton106
        '
        Me.RadioButton106.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton106.TabIndex = 0
        Me.RadioButton106.Text = "RadioButton1"
        '
        'RadioButton107
        '
        Me.RadioButton107.Checked = True
        Me.RadioButton107.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton107.TabIndex = 1
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.Text = "RadioButton2"
        '
        'RadioButton108
        '
        Me.RadioButton108.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton108.TabIndex = 2
        Me.RadioButton108.Text = "RadioButton3"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.RadioButton109)
        Me.Panel28.Controls.Add(Me.RadioButton110)
        Me.Panel28.Controls.Add(Me.RadioButton111)
        Me.Panel28.Controls.Add(Me.RadioButton112)
        Me.Panel28.Location = New System.Drawing.Point(360, 328)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(80, 24)
        Me.Panel28.TabIndex = 234
        '
        'RadioButton109
        '
        Me.RadioButton109.Checked = True
        Me.RadioButton109.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton109.TabIndex = 0
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.Text = "RadioButton1"
        '
        'RadioButton110
        '
        Me.RadioButton110.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton110.TabIndex = 1
        Me.RadioButton110.Text = "RadioButton2"
        '
        'RadioButton111
        '
        Me.RadioButton111.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton111.TabIndex = 2
        Me.RadioButton111.Text = "RadioButton3"
        '
        'RadioButton112
        '
        Me.RadioButton112.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton112.TabIndex = 0
        Me.RadioButton112.Text = "RadioButton1"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.RadioButton113)
        Me.Panel29.Controls.Add(Me.RadioButton114)
        Me.Panel29.Controls.Add(Me.RadioButton115)
        Me.Panel29.Controls.Add(Me.RadioButton116)
        Me.Panel29.Location = New System.Drawing.Point(448, 328)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(80, 24)
        Me.Panel29.TabIndex = 235
        '
        'RadioButton113
        '
        Me.RadioButton113.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton113.TabIndex = 1
        Me.RadioButton113.Text = "RadioButton2"
        '
        'RadioButton114
        '
        Me.RadioButton114.Checked = True
        Me.RadioButton114.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton114.TabIndex = 2
        Me.RadioButton114.TabStop = True
        Me.RadioButton114.Text = "RadioButton3"
        '
        'RadioButton115
        '
        Me.RadioButton115.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton115.TabIndex = 0
        Me.RadioButton115.Text = "RadioButton1"
        '
        'RadioButton116
        '
        Me.RadioButton116.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton116.TabIndex = 1
        Me.RadioButton116.Text = "RadioButton2"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.RadioButton117)
        Me.Panel30.Controls.Add(Me.RadioButton118)
        Me.Panel30.Controls.Add(Me.RadioButton119)
        Me.Panel30.Controls.Add(Me.RadioButton120)
        Me.Panel30.Location = New System.Drawing.Point(536, 328)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(80, 24)
        Me.Panel30.TabIndex = 236
        '
        'RadioButton117
        '
        Me.RadioButton117.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton117.TabIndex = 2
        Me.RadioButton117.Text = "RadioButton3"
        '
        'RadioButton118
        '
        Me.RadioButton118.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton118.TabIndex = 0
        Me.RadioButton118.Text = "RadioButton1"
        '
        'RadioButton119
        '
        Me.RadioButton119.Checked = True
        Me.RadioButton119.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton119.TabIndex = 1
        Me.RadioButton119.TabStop = True
        Me.RadioButton119.Text = "RadioButton2"
        '
        'RadioButton120
        '
        Me.RadioButton120.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton120.TabIndex = 2
        Me.RadioButton120.Text = "RadioButton3"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.RadioButton121)
        Me.Panel31.Controls.Add(Me.RadioButton122)
        Me.Panel31.Controls.Add(Me.RadioButton123)
        Me.Panel31.Controls.Add(Me.RadioButton124)
        Me.Panel31.Location = New System.Drawing.Point(360, 360)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(80, 24)
        Me.Panel31.TabIndex = 237
        '
        'RadioButton121
        '
        Me.RadioButton121.Checked = True
        Me.RadioButton121.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton121.TabIndex = 0
        Me.RadioButton121.TabStop = True
        Me.RadioButton121.Text = "RadioButton1"
        '
        'RadioButton122
        '
        Me.RadioButton122.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton122.TabIndex = 1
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
        'RadioButton124
        '
        Me.RadioButton124.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton124.TabIndex = 0
        Me.RadioButton124.Text = "RadioButton1"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.RadioButton128)
        Me.Panel32.Controls.Add(Me.RadioButton127)
        Me.Panel32.Controls.Add(Me.RadioButton125)
        Me.Panel32.Controls.Add(Me.RadioButton126)
        Me.Panel32.Location = New System.Drawing.Point(448, 360)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(80, 24)
        Me.Panel32.TabIndex = 238
        '
        'RadioButton128
        '
        Me.RadioButton128.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton128.Name = "RadioButton128"
        Me.RadioButton128.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton128.TabIndex = 4
        Me.RadioButton128.Text = "RadioButton3"
        '
        'RadioButton127
        '
        Me.RadioButton127.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton127.Name = "RadioButton127"
        Me.RadioButton127.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton127.TabIndex = 3
        Me.RadioButton127.Text = "RadioButton3"
        '
        'RadioButton125
        '
        Me.RadioButton125.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton125.TabIndex = 1
        Me.RadioButton125.Text = "RadioButton2"
        '
        'RadioButton126
        '
        Me.RadioButton126.Checked = True
        Me.RadioButton126.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton126.TabIndex = 2
        Me.RadioButton126.TabStop = True
        Me.RadioButton126.Text = "RadioButton3"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.RadioButton129)
        Me.Panel33.Controls.Add(Me.RadioButton130)
        Me.Panel33.Controls.Add(Me.RadioButton131)
        Me.Panel33.Controls.Add(Me.RadioButton132)
        Me.Panel33.Location = New System.Drawing.Point(536, 360)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(80, 24)
        Me.Panel33.TabIndex = 239
        '
        'RadioButton129
        '
        Me.RadioButton129.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.Size = New System.Drawing.Size(14, 16)
        Me.RadioButton129.TabIndex = 4
        Me.RadioButton129.Text = "RadioButton1"
        '
        'RadioButton130
        '
        Me.RadioButton130.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton130.TabIndex = 5
        Me.RadioButton130.Text = "RadioButton2"
        '
        'RadioButton131
        '
        Me.RadioButton131.Checked = True
        Me.RadioButton131.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton131.Name = "RadioButton131"
        Me.RadioButton131.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton131.TabIndex = 6
        Me.RadioButton131.TabStop = True
        Me.RadioButton131.Text = "RadioButton3"
        '
        'RadioButton132
        '
        Me.RadioButton132.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton132.Name = "RadioButton132"
        Me.RadioButton132.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton132.TabIndex = 3
        Me.RadioButton132.Text = "RadioButton1"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.RadioButton133)
        Me.Panel34.Controls.Add(Me.RadioButton134)
        Me.Panel34.Controls.Add(Me.RadioButton135)
        Me.Panel34.Controls.Add(Me.RadioButton136)
        Me.Panel34.Location = New System.Drawing.Point(360, 392)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(80, 24)
        Me.Panel34.TabIndex = 240
        '
        'RadioButton133
        '
        Me.RadioButton133.Checked = True
        Me.RadioButton133.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton133.TabIndex = 4
        Me.RadioButton133.TabStop = True
        Me.RadioButton133.Text = "RadioButton1"
        '
        'RadioButton134
        '
        Me.RadioButton134.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton134.TabIndex = 5
        Me.RadioButton134.Text = "RadioButton2"
        '
        'RadioButton135
        '
        Me.RadioButton135.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton135.TabIndex = 6
        Me.RadioButton135.Text = "RadioButton3"
        '
        'RadioButton136
        '
        Me.RadioButton136.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton136.Name = "RadioButton136"
        Me.RadioButton136.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton136.TabIndex = 3
        Me.RadioButton136.Text = "RadioButton1"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.RadioButton137)
        Me.Panel35.Controls.Add(Me.RadioButton138)
        Me.Panel35.Controls.Add(Me.RadioButton139)
        Me.Panel35.Controls.Add(Me.RadioButton140)
        Me.Panel35.Location = New System.Drawing.Point(448, 392)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(80, 24)
        Me.Panel35.TabIndex = 241
        '
        'RadioButton137
        '
        Me.RadioButton137.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton137.Name = "RadioButton137"
        Me.RadioButton137.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton137.TabIndex = 4
        Me.RadioButton137.Text = "RadioButton1"
        '
        'RadioButton138
        '
        Me.RadioButton138.Checked = True
        Me.RadioButton138.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton138.Name = "RadioButton138"
        Me.RadioButton138.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton138.TabIndex = 5
        Me.RadioButton138.TabStop = True
        Me.RadioButton138.Text = "RadioButton2"
        '
        'RadioButton139
        '
        Me.RadioButton139.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton139.Name = "RadioButton139"
        Me.RadioButton139.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton139.TabIndex = 6
        Me.RadioButton139.Text = "RadioButton3"
        '
        'RadioButton140
        '
        Me.RadioButton140.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton140.Name = "RadioButton140"
        Me.RadioButton140.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton140.TabIndex = 3
        Me.RadioButton140.Text = "RadioButton1"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.RadioButton141)
        Me.Panel36.Controls.Add(Me.RadioButton142)
        Me.Panel36.Controls.Add(Me.RadioButton143)
        Me.Panel36.Controls.Add(Me.RadioButton144)
        Me.Panel36.Location = New System.Drawing.Point(536, 392)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(80, 24)
        Me.Panel36.TabIndex = 242
        '
        'RadioButton141
        '
        Me.RadioButton141.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton141.TabIndex = 4
        Me.RadioButton141.Text = "RadioButton1"
        '
        'RadioButton142
        '
        Me.RadioButton142.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton142.TabIndex = 5
        Me.RadioButton142.Text = "RadioButton2"
        '
        'RadioButton143
        '
        Me.RadioButton143.Checked = True
        Me.RadioButton143.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton143.TabIndex = 6
        Me.RadioButton143.TabStop = True
        Me.RadioButton143.Text = "RadioButton3"
        '
        'RadioButton144
        '
        Me.RadioButton144.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton144.TabIndex = 3
        Me.RadioButton144.Text = "RadioButton1"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.RadioButton145)
        Me.Panel37.Controls.Add(Me.RadioButton146)
        Me.Panel37.Controls.Add(Me.RadioButton147)
        Me.Panel37.Controls.Add(Me.RadioButton148)
        Me.Panel37.Location = New System.Drawing.Point(360, 424)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(80, 24)
        Me.Panel37.TabIndex = 243
        '
        'RadioButton145
        '
        Me.RadioButton145.Checked = True
        Me.RadioButton145.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton145.Name = "RadioButton145"
        Me.RadioButton145.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton145.TabIndex = 4
        Me.RadioButton145.TabStop = True
        Me.RadioButton145.Text = "RadioButton1"
        '
        'RadioButton146
        '
        Me.RadioButton146.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton146.Name = "RadioButton146"
        Me.RadioButton146.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton146.TabIndex = 5
        Me.RadioButton146.Text = "RadioButton2"
        '
        'RadioButton147
        '
        Me.RadioButton147.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton147.TabIndex = 6
        Me.RadioButton147.Text = "RadioButton3"
        '
        'RadioButton148
        '
        Me.RadioButton148.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton148.TabIndex = 3
        Me.RadioButton148.Text = "RadioButton1"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.RadioButton149)
        Me.Panel38.Controls.Add(Me.RadioButton150)
        Me.Panel38.Controls.Add(Me.RadioButton151)
        Me.Panel38.Controls.Add(Me.RadioButton152)
        Me.Panel38.Location = New System.Drawing.Point(448, 424)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(80, 24)
        Me.Panel38.TabIndex = 244
        '
        'RadioButton149
        '
        Me.RadioButton149.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton149.Name = "RadioButton149"
        Me.RadioButton149.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton149.TabIndex = 4
        Me.RadioButton149.Text = "RadioButton1"
        '
        'RadioButton150
        '
        Me.RadioButton150.Checked = True
        Me.RadioButton150.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton150.Name = "RadioButton150"
        Me.RadioButton150.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton150.TabIndex = 5
        Me.RadioButton150.TabStop = True
        Me.RadioButton150.Text = "RadioButton2"
        '
        'RadioButton151
        '
        Me.RadioButton151.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton151.Name = "RadioButton151"
        Me.RadioButton151.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton151.TabIndex = 6
        Me.RadioButton151.Text = "RadioButton3"
        '
        'RadioButton152
        '
        Me.RadioButton152.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton152.Name = "RadioButton152"
        Me.RadioButton152.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton152.TabIndex = 3
        Me.RadioButton152.Text = "RadioButton1"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.RadioButton153)
        Me.Panel39.Controls.Add(Me.RadioButton154)
        Me.Panel39.Controls.Add(Me.RadioButton155)
        Me.Panel39.Controls.Add(Me.RadioButton156)
        Me.Panel39.Location = New System.Drawing.Point(536, 424)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(80, 24)
        Me.Panel39.TabIndex = 245
        '
        'RadioButton153
        '
        Me.RadioButton153.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton153.Name = "RadioButton153"
        Me.RadioButton153.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton153.TabIndex = 4
        Me.RadioButton153.Text = "RadioButton1"
        '
        'RadioButton154
        '
        Me.RadioButton154.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton154.Name = "RadioButton154"
        Me.RadioButton154.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton154.TabIndex = 5
        Me.RadioButton154.Text = "RadioButton2"
        '
        'RadioButton155
        '
        Me.RadioButton155.Checked = True
        Me.RadioButton155.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton155.Name = "RadioButton155"
        Me.RadioButton155.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton155.TabIndex = 6
        Me.RadioButton155.TabStop = True
        Me.RadioButton155.Text = "RadioButton3"
        '
        'RadioButton156
        '
        Me.RadioButton156.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton156.Name = "RadioButton156"
        Me.RadioButton156.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton156.TabIndex = 3
        Me.RadioButton156.Text = "RadioButton1"
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.RadioButton157)
        Me.Panel40.Controls.Add(Me.RadioButton158)
        Me.Panel40.Controls.Add(Me.RadioButton159)
        Me.Panel40.Controls.Add(Me.RadioButton160)
        Me.Panel40.Location = New System.Drawing.Point(360, 456)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(80, 24)
        Me.Panel40.TabIndex = 246
        '
        'RadioButton157
        '
        Me.RadioButton157.Checked = True
        Me.RadioButton157.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton157.Name = "RadioButton157"
        Me.RadioButton157.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton157.TabIndex = 4
        Me.RadioButton157.TabStop = True
        Me.RadioButton157.Text = "RadioButton1"
        '
        'RadioButton158
        '
        Me.RadioButton158.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton158.Name = "RadioButton158"
        Me.RadioButton158.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton158.TabIndex = 5
        Me.RadioButton158.Text = "RadioButton2"
        '
        'RadioButton159
        '
        Me.RadioButton159.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton159.Name = "RadioButton159"
        Me.RadioButton159.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton159.TabIndex = 6
        Me.RadioButton159.Text = "RadioButton3"
        '
        'RadioButton160
        '
        Me.RadioButton160.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton160.Name = "RadioButton160"
        Me.RadioButton160.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton160.TabIndex = 3
        Me.RadioButton160.Text = "RadioButton1"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.RadioButton161)
        Me.Panel41.Controls.Add(Me.RadioButton162)
        Me.Panel41.Controls.Add(Me.RadioButton163)
        Me.Panel41.Controls.Add(Me.RadioButton164)
        Me.Panel41.Location = New System.Drawing.Point(448, 456)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(80, 24)
        Me.Panel41.TabIndex = 247
        '
        'RadioButton161
        '
        Me.RadioButton161.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton161.Name = "RadioButton161"
        Me.RadioButton161.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton161.TabIndex = 4
        Me.RadioButton161.Text = "RadioButton1"
        '
        'RadioButton162
        '
        Me.RadioButton162.Checked = True
        Me.RadioButton162.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton162.Name = "RadioButton162"
        Me.RadioButton162.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton162.TabIndex = 5
        Me.RadioButton162.TabStop = True
        Me.RadioButton162.Text = "RadioButton2"
        '
        'RadioButton163
        '
        Me.RadioButton163.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton163.Name = "RadioButton163"
        Me.RadioButton163.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton163.TabIndex = 6
        Me.RadioButton163.Text = "RadioButton3"
        '
        'RadioButton164
        '
        Me.RadioButton164.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton164.Name = "RadioButton164"
        Me.RadioButton164.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton164.TabIndex = 3
        Me.RadioButton164.Text = "RadioButton1"
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.RadioButton165)
        Me.Panel42.Controls.Add(Me.RadioButton166)
        Me.Panel42.Controls.Add(Me.RadioButton167)
        Me.Panel42.Controls.Add(Me.RadioButton168)
        Me.Panel42.Location = New System.Drawing.Point(536, 456)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(80, 24)
        Me.Panel42.TabIndex = 248
        '
        'RadioButton165
        '
        Me.RadioButton165.Location = New System.Drawing.Point(8, 5)
        Me.RadioButton165.Name = "RadioButton165"
        Me.RadioButton165.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton165.TabIndex = 4
        Me.RadioButton165.Text = "RadioButton1"
        '
        'RadioButton166
        '
        Me.RadioButton166.Location = New System.Drawing.Point(24, 5)
        Me.RadioButton166.Name = "RadioButton166"
        Me.RadioButton166.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton166.TabIndex = 5
        Me.RadioButton166.Text = "RadioButton2"
        '
        'RadioButton167
        '
        Me.RadioButton167.Checked = True
        Me.RadioButton167.Location = New System.Drawing.Point(40, 5)
        Me.RadioButton167.Name = "RadioButton167"
        Me.RadioButton167.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton167.TabIndex = 6
        Me.RadioButton167.TabStop = True
        Me.RadioButton167.Text = "RadioButton3"
        '
        'RadioButton168
        '
        Me.RadioButton168.Location = New System.Drawing.Point(56, 5)
        Me.RadioButton168.Name = "RadioButton168"
        Me.RadioButton168.Size = New System.Drawing.Size(13, 16)
        Me.RadioButton168.TabIndex = 3
        Me.RadioButton168.Text = "RadioButton1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(368, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 15)
        Me.Label5.TabIndex = 253
        Me.Label5.Text = "01"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(384, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 254
        Me.Label6.Text = "2"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(400, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 15)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "3"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(456, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 15)
        Me.Label8.TabIndex = 256
        Me.Label8.Text = "01"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(472, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 15)
        Me.Label9.TabIndex = 257
        Me.Label9.Text = "2"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(488, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 15)
        Me.Label10.TabIndex = 258
        Me.Label10.Text = "3"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(544, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 15)
        Me.Label11.TabIndex = 259
        Me.Label11.Text = "01"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(560, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 15)
        Me.Label12.TabIndex = 260
        Me.Label12.Text = "2"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(576, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 15)
        Me.Label13.TabIndex = 261
        Me.Label13.Text = "3"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(384, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 15)
        Me.Label4.TabIndex = 262
        Me.Label4.Text = "1"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(472, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 15)
        Me.Label14.TabIndex = 263
        Me.Label14.Text = "0"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(560, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 15)
        Me.Label15.TabIndex = 264
        Me.Label15.Text = "2"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(416, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 15)
        Me.Label16.TabIndex = 265
        Me.Label16.Text = "4+"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(504, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 15)
        Me.Label17.TabIndex = 266
        Me.Label17.Text = "4+"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(592, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 15)
        Me.Label18.TabIndex = 267
        Me.Label18.Text = "4+"
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox353.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox353.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox353.Location = New System.Drawing.Point(118, 506)
        Me.TextBox353.Multiline = True
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(649, 24)
        Me.TextBox353.TabIndex = 450
        Me.TextBox353.Text = "Die Tippreihen können nicht abgespeichert werden, bitte diese Extra-Funktion kauf" & _
            "en und freischalten lassen."
        Me.TextBox353.Visible = False
        '
        'Totogol_Tippumbau
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(920, 533)
        Me.Controls.Add(Me.TextBox353)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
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
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Totogol_Tippumbau"
        Me.Text = "Totogol Tippumbau"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


End Class
