<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class K_Spezial3_Anzahl_Wdh
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(K_Spezial3_Anzahl_Wdh))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TF0 = New System.Windows.Forms.NumericUpDown()
        Me.TF1 = New System.Windows.Forms.NumericUpDown()
        Me.Einstellungen_abspeichern = New System.Windows.Forms.Button()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.TBAnzahlReihen = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.aktualisiere = New System.Windows.Forms.Button()
        Me.TextBox353 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        CType(Me.TF0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(278, 605)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 18)
        Me.Label6.TabIndex = 354
        Me.Label6.Text = "Anzahl 10 Richtige:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(278, 581)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.TabIndex = 353
        Me.Label5.Text = "Anzahl 11 Richtige:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(278, 557)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 18)
        Me.Label3.TabIndex = 352
        Me.Label3.Text = "Anzahl 12 Richtige:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(278, 533)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 18)
        Me.Label2.TabIndex = 351
        Me.Label2.Text = "Anzahl 13 Richtige:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(278, 452)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 18)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "Gewinnreihe:"
        '
        'TextBox216
        '
        Me.TextBox216.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.Location = New System.Drawing.Point(383, 447)
        Me.TextBox216.MaxLength = 15
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(142, 26)
        Me.TextBox216.TabIndex = 349
        Me.TextBox216.Text = "2101111100212"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(431, 603)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(94, 22)
        Me.TextBox19.TabIndex = 348
        Me.TextBox19.Text = "---"
        Me.TextBox19.WordWrap = False
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(431, 579)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(94, 22)
        Me.TextBox18.TabIndex = 347
        Me.TextBox18.Text = "---"
        Me.TextBox18.WordWrap = False
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(431, 555)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(94, 22)
        Me.TextBox17.TabIndex = 346
        Me.TextBox17.Text = "---"
        Me.TextBox17.WordWrap = False
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox16.Location = New System.Drawing.Point(431, 531)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(94, 22)
        Me.TextBox16.TabIndex = 345
        Me.TextBox16.Text = "---"
        Me.TextBox16.WordWrap = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(277, 384)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(246, 17)
        Me.CheckBox1.TabIndex = 344
        Me.CheckBox1.Text = "Aussondern mit letzter gespeicherten Tippreihe"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(275, 40)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(266, 185)
        Me.TextBox1.TabIndex = 343
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(277, 305)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(215, 23)
        Me.Label4.TabIndex = 341
        Me.Label4.Text = "maximal / kann bis zu"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(278, 234)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(265, 23)
        Me.Label19.TabIndex = 340
        Me.Label19.Text = "Anzahl Wiederholungen"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(277, 269)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(215, 23)
        Me.Label8.TabIndex = 339
        Me.Label8.Text = "mindestens / muss"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TF0
        '
        Me.TF0.BackColor = System.Drawing.Color.White
        Me.TF0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TF0.Location = New System.Drawing.Point(498, 305)
        Me.TF0.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.TF0.Name = "TF0"
        Me.TF0.Size = New System.Drawing.Size(43, 22)
        Me.TF0.TabIndex = 338
        Me.TF0.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'TF1
        '
        Me.TF1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TF1.Location = New System.Drawing.Point(498, 270)
        Me.TF1.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.TF1.Name = "TF1"
        Me.TF1.Size = New System.Drawing.Size(45, 22)
        Me.TF1.TabIndex = 337
        Me.TF1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Einstellungen_abspeichern
        '
        Me.Einstellungen_abspeichern.Location = New System.Drawing.Point(277, 345)
        Me.Einstellungen_abspeichern.Name = "Einstellungen_abspeichern"
        Me.Einstellungen_abspeichern.Size = New System.Drawing.Size(40, 23)
        Me.Einstellungen_abspeichern.TabIndex = 335
        Me.Einstellungen_abspeichern.Text = "S"
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(563, 489)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.ReadOnly = True
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(248, 20)
        Me.TBAnzahlReihen2.TabIndex = 334
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen :"
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(12, 489)
        Me.TBAnzahlReihen.Name = "TBAnzahlReihen"
        Me.TBAnzahlReihen.ReadOnly = True
        Me.TBAnzahlReihen.Size = New System.Drawing.Size(240, 20)
        Me.TBAnzahlReihen.TabIndex = 333
        Me.TBAnzahlReihen.Text = "Anzahl Reihen :"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SpringGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(277, 407)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(264, 36)
        Me.Button1.TabIndex = 332
        Me.Button1.Text = "berechnen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(563, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(248, 433)
        Me.ListBox2.TabIndex = 331
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(12, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(240, 433)
        Me.ListBox1.TabIndex = 330
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(12, 12)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 355
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox353.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox353.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox353.Location = New System.Drawing.Point(113, 630)
        Me.TextBox353.Multiline = True
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(649, 24)
        Me.TextBox353.TabIndex = 450
        Me.TextBox353.Text = "Die Tippreihen können nicht abgespeichert werden, bitte diese Extra-Funktion kauf" & _
    "en und freischalten lassen."
        Me.TextBox353.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(277, 506)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(141, 18)
        Me.Label7.TabIndex = 452
        Me.Label7.Text = "Anzahl 14 Richtige:"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(430, 504)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(94, 22)
        Me.TextBox2.TabIndex = 451
        Me.TextBox2.Text = "---"
        Me.TextBox2.WordWrap = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(277, 480)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(141, 18)
        Me.Label9.TabIndex = 454
        Me.Label9.Text = "Anzahl 15 Richtige:"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(430, 478)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(94, 22)
        Me.TextBox3.TabIndex = 453
        Me.TextBox3.Text = "---"
        Me.TextBox3.WordWrap = False
        '
        'K_Spezial3_Anzahl_Wdh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.ClientSize = New System.Drawing.Size(841, 656)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox353)
        Me.Controls.Add(Me.aktualisiere)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox216)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TF0)
        Me.Controls.Add(Me.TF1)
        Me.Controls.Add(Me.Einstellungen_abspeichern)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "K_Spezial3_Anzahl_Wdh"
        Me.Text = "K_Spezial3_Anzahl_Wdh"
        CType(Me.TF0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TF0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TF1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Einstellungen_abspeichern As System.Windows.Forms.Button
    Friend WithEvents TBAnzahlReihen2 As System.Windows.Forms.TextBox
    Friend WithEvents TBAnzahlReihen As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents aktualisiere As System.Windows.Forms.Button
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
End Class
