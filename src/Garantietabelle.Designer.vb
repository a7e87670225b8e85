<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Garantietabelle
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents aktualisieren As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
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
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.aktualisieren = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.ListBox1.Location = New System.Drawing.Point(12, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(300, 524)
        Me.ListBox1.TabIndex = 0
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(356, 12)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(38, 20)
        Me.TextBox18.TabIndex = 1
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(398, 12)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(38, 20)
        Me.TextBox19.TabIndex = 2
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(440, 12)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(38, 20)
        Me.TextBox20.TabIndex = 3
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(356, 35)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(38, 20)
        Me.TextBox21.TabIndex = 4
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(398, 35)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(38, 20)
        Me.TextBox22.TabIndex = 5
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(440, 35)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(38, 20)
        Me.TextBox23.TabIndex = 6
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(356, 58)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(38, 20)
        Me.TextBox24.TabIndex = 7
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(398, 58)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(38, 20)
        Me.TextBox25.TabIndex = 8
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(440, 58)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(38, 20)
        Me.TextBox26.TabIndex = 9
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(324, 81)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(28, 20)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.Text = "4"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(356, 81)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(38, 20)
        Me.TextBox27.TabIndex = 11
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(398, 81)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(38, 20)
        Me.TextBox28.TabIndex = 12
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(440, 81)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(38, 20)
        Me.TextBox29.TabIndex = 13
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(324, 104)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(28, 20)
        Me.TextBox5.TabIndex = 14
        Me.TextBox5.Text = "5"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(356, 104)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(38, 20)
        Me.TextBox30.TabIndex = 15
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(398, 104)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(38, 20)
        Me.TextBox31.TabIndex = 16
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(440, 104)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(38, 20)
        Me.TextBox32.TabIndex = 17
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(324, 127)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(28, 20)
        Me.TextBox6.TabIndex = 18
        Me.TextBox6.Text = "6"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(356, 127)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(38, 20)
        Me.TextBox33.TabIndex = 19
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(398, 127)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(38, 20)
        Me.TextBox34.TabIndex = 20
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(440, 127)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(38, 20)
        Me.TextBox35.TabIndex = 21
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(324, 150)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(28, 20)
        Me.TextBox7.TabIndex = 22
        Me.TextBox7.Text = "7"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(356, 150)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(38, 20)
        Me.TextBox36.TabIndex = 23
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(398, 150)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(38, 20)
        Me.TextBox37.TabIndex = 24
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(440, 150)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(38, 20)
        Me.TextBox38.TabIndex = 25
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(324, 173)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(28, 20)
        Me.TextBox8.TabIndex = 26
        Me.TextBox8.Text = "8"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(356, 173)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(38, 20)
        Me.TextBox39.TabIndex = 27
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(398, 173)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(38, 20)
        Me.TextBox40.TabIndex = 28
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(440, 173)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(38, 20)
        Me.TextBox41.TabIndex = 29
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(324, 196)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(28, 20)
        Me.TextBox9.TabIndex = 30
        Me.TextBox9.Text = "9"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(356, 196)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(38, 20)
        Me.TextBox42.TabIndex = 31
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(398, 196)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(38, 20)
        Me.TextBox43.TabIndex = 32
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(440, 196)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(38, 20)
        Me.TextBox44.TabIndex = 33
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(324, 219)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(28, 20)
        Me.TextBox10.TabIndex = 34
        Me.TextBox10.Text = "10"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(356, 219)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(38, 20)
        Me.TextBox45.TabIndex = 35
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(398, 219)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(38, 20)
        Me.TextBox46.TabIndex = 36
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(440, 219)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(38, 20)
        Me.TextBox47.TabIndex = 37
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(324, 242)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(28, 20)
        Me.TextBox11.TabIndex = 38
        Me.TextBox11.Text = "11"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(356, 242)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(38, 20)
        Me.TextBox48.TabIndex = 39
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(398, 242)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(38, 20)
        Me.TextBox49.TabIndex = 40
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(440, 242)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(38, 20)
        Me.TextBox50.TabIndex = 41
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(324, 265)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(28, 20)
        Me.TextBox12.TabIndex = 42
        Me.TextBox12.Text = "12"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(356, 265)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(38, 20)
        Me.TextBox51.TabIndex = 43
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(398, 265)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(38, 20)
        Me.TextBox52.TabIndex = 44
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(440, 265)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(38, 20)
        Me.TextBox53.TabIndex = 45
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(324, 288)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(28, 20)
        Me.TextBox13.TabIndex = 46
        Me.TextBox13.Text = "13"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(356, 288)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(38, 20)
        Me.TextBox54.TabIndex = 47
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(398, 288)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(38, 20)
        Me.TextBox55.TabIndex = 48
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(440, 288)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(38, 20)
        Me.TextBox56.TabIndex = 49
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(324, 311)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(28, 20)
        Me.TextBox14.TabIndex = 50
        Me.TextBox14.Text = "14"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(356, 311)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(38, 20)
        Me.TextBox57.TabIndex = 51
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(398, 311)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(38, 20)
        Me.TextBox58.TabIndex = 52
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(440, 311)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(38, 20)
        Me.TextBox59.TabIndex = 53
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(324, 334)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(28, 20)
        Me.TextBox15.TabIndex = 54
        Me.TextBox15.Text = "15"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(356, 334)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(38, 20)
        Me.TextBox60.TabIndex = 55
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(398, 334)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(38, 20)
        Me.TextBox61.TabIndex = 56
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(440, 334)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(38, 20)
        Me.TextBox62.TabIndex = 57
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(356, 362)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(38, 20)
        Me.TextBox65.TabIndex = 58
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(398, 362)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(38, 20)
        Me.TextBox67.TabIndex = 59
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(440, 362)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(38, 20)
        Me.TextBox69.TabIndex = 60
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(356, 385)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(38, 20)
        Me.TextBox66.TabIndex = 61
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(398, 385)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(38, 20)
        Me.TextBox68.TabIndex = 62
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(440, 385)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(38, 20)
        Me.TextBox70.TabIndex = 63
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(356, 408)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(38, 20)
        Me.TextBox73.TabIndex = 64
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(398, 408)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(38, 20)
        Me.TextBox72.TabIndex = 65
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(440, 408)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(38, 20)
        Me.TextBox71.TabIndex = 66
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(356, 431)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(38, 20)
        Me.TextBox16.TabIndex = 67
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(398, 431)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(38, 20)
        Me.TextBox63.TabIndex = 68
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(440, 431)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(38, 20)
        Me.TextBox64.TabIndex = 69
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(356, 454)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(122, 20)
        Me.TextBox17.TabIndex = 70
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Location = New System.Drawing.Point(500, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 42)
        Me.GroupBox1.TabIndex = 71
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabIndex = 72
        Me.RadioButton8.Text = "nur getippte Ergebnisse"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Location = New System.Drawing.Point(500, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 42)
        Me.GroupBox2.TabIndex = 73
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 74
        Me.RadioButton3.Text = "Anzahl 1/0/2 je Reihe wie im System"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton5)
        Me.GroupBox3.Location = New System.Drawing.Point(500, 108)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 42)
        Me.GroupBox3.TabIndex = 75
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabIndex = 76
        Me.RadioButton5.Text = "Folgen wie im System"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(500, 160)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(180, 25)
        Me.Button46.TabIndex = 77
        Me.Button46.Text = "Garantietabelle berechnen"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(690, 162)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(90, 20)
        Me.TextBox74.TabIndex = 78
        '
        'aktualisieren
        '
        Me.aktualisieren.Location = New System.Drawing.Point(500, 190)
        Me.aktualisieren.Name = "aktualisieren"
        Me.aktualisieren.Size = New System.Drawing.Size(180, 25)
        Me.aktualisieren.TabIndex = 79
        Me.aktualisieren.Text = "aktualisieren"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(500, 220)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 25)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "HTML-Report"
        '
        'ListView1
        '
        Me.ListView1.Columns.Add("1. Rang", 70)
        Me.ListView1.Columns.Add("2. Rang", 70)
        Me.ListView1.Columns.Add("3. Rang", 70)
        Me.ListView1.Columns.Add("4. Rang", 70)
        Me.ListView1.Columns.Add("Anzahl", 70)
        Me.ListView1.Columns.Add("Prozent", 70)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(500, 256)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(488, 200)
        Me.ListView1.TabIndex = 81
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ListView2
        '
        Me.ListView2.Columns.Add("1. Rang", 70)
        Me.ListView2.Columns.Add("2. Rang", 70)
        Me.ListView2.Columns.Add("3. Rang", 70)
        Me.ListView2.Columns.Add("4. Rang", 70)
        Me.ListView2.Location = New System.Drawing.Point(500, 464)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(488, 72)
        Me.ListView2.TabIndex = 82
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'Garantietabelle
        '
        Me.ClientSize = New System.Drawing.Size(1000, 548)
        Me.Controls.Add(Me.ListBox1)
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
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox62)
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
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.aktualisieren)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ListView2)
        Me.Name = "Garantietabelle"
        Me.Text = "Garantietabelle"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
