<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class K_Spezial6_12erGrundtipp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(K_Spezial6_12erGrundtipp))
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Einstellungen_abspeichern = New System.Windows.Forms.Button()
        Me.TBAnzahlReihen2 = New System.Windows.Forms.TextBox()
        Me.TBAnzahlReihen = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.aktualisiere = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox353 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(276, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 18)
        Me.Label6.TabIndex = 348
        Me.Label6.Text = "Anzahl 10 Richtige:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(276, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.TabIndex = 347
        Me.Label5.Text = "Anzahl 11 Richtige:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(276, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 18)
        Me.Label3.TabIndex = 346
        Me.Label3.Text = "Anzahl 12 Richtige:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(276, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 18)
        Me.Label2.TabIndex = 345
        Me.Label2.Text = "Anzahl 13 Richtige:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(276, 327)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 18)
        Me.Label1.TabIndex = 344
        Me.Label1.Text = "Gewinnreihe:"
        '
        'TextBox216
        '
        Me.TextBox216.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.Location = New System.Drawing.Point(381, 322)
        Me.TextBox216.MaxLength = 13
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(142, 26)
        Me.TextBox216.TabIndex = 343
        Me.TextBox216.Text = "2101111100212"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(429, 422)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(94, 22)
        Me.TextBox19.TabIndex = 342
        Me.TextBox19.Text = "---"
        Me.TextBox19.WordWrap = False
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(429, 398)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(94, 22)
        Me.TextBox18.TabIndex = 341
        Me.TextBox18.Text = "---"
        Me.TextBox18.WordWrap = False
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(429, 374)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(94, 22)
        Me.TextBox17.TabIndex = 340
        Me.TextBox17.Text = "---"
        Me.TextBox17.WordWrap = False
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox16.Location = New System.Drawing.Point(429, 350)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(94, 22)
        Me.TextBox16.TabIndex = 339
        Me.TextBox16.Text = "---"
        Me.TextBox16.WordWrap = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(275, 51)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(266, 185)
        Me.TextBox1.TabIndex = 338
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Einstellungen_abspeichern
        '
        Me.Einstellungen_abspeichern.Location = New System.Drawing.Point(525, 324)
        Me.Einstellungen_abspeichern.Name = "Einstellungen_abspeichern"
        Me.Einstellungen_abspeichern.Size = New System.Drawing.Size(29, 23)
        Me.Einstellungen_abspeichern.TabIndex = 335
        Me.Einstellungen_abspeichern.Text = "S"
        '
        'TBAnzahlReihen2
        '
        Me.TBAnzahlReihen2.Location = New System.Drawing.Point(563, 500)
        Me.TBAnzahlReihen2.Name = "TBAnzahlReihen2"
        Me.TBAnzahlReihen2.ReadOnly = True
        Me.TBAnzahlReihen2.Size = New System.Drawing.Size(248, 20)
        Me.TBAnzahlReihen2.TabIndex = 334
        Me.TBAnzahlReihen2.Text = "Anzahl Reihen :"
        '
        'TBAnzahlReihen
        '
        Me.TBAnzahlReihen.Location = New System.Drawing.Point(12, 500)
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
        Me.Button1.Location = New System.Drawing.Point(275, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(264, 36)
        Me.Button1.TabIndex = 332
        Me.Button1.Text = "berechnen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(563, 51)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(248, 433)
        Me.ListBox2.TabIndex = 331
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(12, 51)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(240, 433)
        Me.ListBox1.TabIndex = 330
        '
        'aktualisiere
        '
        Me.aktualisiere.BackColor = System.Drawing.Color.SpringGreen
        Me.aktualisiere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aktualisiere.Image = CType(resources.GetObject("aktualisiere.Image"), System.Drawing.Image)
        Me.aktualisiere.Location = New System.Drawing.Point(12, 22)
        Me.aktualisiere.Name = "aktualisiere"
        Me.aktualisiere.Size = New System.Drawing.Size(40, 23)
        Me.aktualisiere.TabIndex = 356
        Me.aktualisiere.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(554, 2)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(264, 45)
        Me.TextBox3.TabIndex = 357
        Me.TextBox3.Text = "Achtung: doppelte Tippreihen möglich, bitte Tippreihen sortieren und doppelte lös" & _
    "chen"
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox353.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox353.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox353.Location = New System.Drawing.Point(87, 543)
        Me.TextBox353.Multiline = True
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(649, 24)
        Me.TextBox353.TabIndex = 451
        Me.TextBox353.Text = "Die Tippreihen können nicht abgespeichert werden, bitte diese Extra-Funktion kauf" & _
    "en und freischalten lassen."
        Me.TextBox353.Visible = False
        '
        'K_Spezial6_12erGrundtipp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Titelbild_Vollversion_hintergrund
        Me.ClientSize = New System.Drawing.Size(828, 570)
        Me.Controls.Add(Me.TextBox353)
        Me.Controls.Add(Me.TextBox3)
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
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Einstellungen_abspeichern)
        Me.Controls.Add(Me.TBAnzahlReihen2)
        Me.Controls.Add(Me.TBAnzahlReihen)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "K_Spezial6_12erGrundtipp"
        Me.Text = "K_Spezial6_12erGrundtipp"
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
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Einstellungen_abspeichern As System.Windows.Forms.Button
    Friend WithEvents TBAnzahlReihen2 As System.Windows.Forms.TextBox
    Friend WithEvents TBAnzahlReihen As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents aktualisiere As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
End Class
