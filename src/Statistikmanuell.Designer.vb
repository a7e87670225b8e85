<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistikmanuell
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Statistikmanuell))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Ziehungsnummer = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.zTag = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.zMonat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.zJahr = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.VA = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sp13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Spieleinsatz = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Anzahl_Treffer_Rang1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GK1_in_Euro = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Anzahl_Treffer_Rang2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GK2_in_Euro = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Anzahl_Treffer_Rang3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GK3_in_Euro = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Anzahl_Treffer_Rang4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GK4_in_Euro = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.ListView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 72)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(20)
        Me.Panel2.Size = New System.Drawing.Size(1058, 555)
        Me.Panel2.TabIndex = 67
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Ziehungsnummer, Me.zTag, Me.zMonat, Me.zJahr, Me.VA, Me.Sp1, Me.Sp2, Me.Sp3, Me.Sp4, Me.Sp5, Me.Sp6, Me.Sp7, Me.Sp8, Me.Sp9, Me.Sp10, Me.Sp11, Me.Sp12, Me.Sp13, Me.Spieleinsatz, Me.Anzahl_Treffer_Rang1, Me.GK1_in_Euro, Me.Anzahl_Treffer_Rang2, Me.GK2_in_Euro, Me.Anzahl_Treffer_Rang3, Me.GK3_in_Euro, Me.Anzahl_Treffer_Rang4, Me.GK4_in_Euro})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.HoverSelection = True
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(20, 20)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1018, 515)
        Me.ListView1.TabIndex = 59
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Ziehungsnummer
        '
        Me.Ziehungsnummer.Text = "Nummer :"
        '
        'zTag
        '
        Me.zTag.Text = "Tag"
        Me.zTag.Width = 40
        '
        'zMonat
        '
        Me.zMonat.Text = "Monat"
        Me.zMonat.Width = 45
        '
        'zJahr
        '
        Me.zJahr.Text = "Jahr"
        Me.zJahr.Width = 45
        '
        'VA
        '
        Me.VA.Text = "VA"
        Me.VA.Width = 40
        '
        'Sp1
        '
        Me.Sp1.Text = "Sp1"
        Me.Sp1.Width = 40
        '
        'Sp2
        '
        Me.Sp2.Text = "Sp2"
        Me.Sp2.Width = 40
        '
        'Sp3
        '
        Me.Sp3.Text = "Sp3"
        Me.Sp3.Width = 40
        '
        'Sp4
        '
        Me.Sp4.Text = "Sp4"
        Me.Sp4.Width = 40
        '
        'Sp5
        '
        Me.Sp5.Text = "Sp5"
        Me.Sp5.Width = 40
        '
        'Sp6
        '
        Me.Sp6.Text = "Sp6"
        Me.Sp6.Width = 40
        '
        'Sp7
        '
        Me.Sp7.Text = "Sp7"
        Me.Sp7.Width = 40
        '
        'Sp8
        '
        Me.Sp8.Text = "Sp8"
        Me.Sp8.Width = 40
        '
        'Sp9
        '
        Me.Sp9.Text = "Sp9"
        Me.Sp9.Width = 40
        '
        'Sp10
        '
        Me.Sp10.Text = "Sp10"
        Me.Sp10.Width = 40
        '
        'Sp11
        '
        Me.Sp11.Text = "Sp11"
        Me.Sp11.Width = 40
        '
        'Sp12
        '
        Me.Sp12.Text = "Sp12"
        Me.Sp12.Width = 40
        '
        'Sp13
        '
        Me.Sp13.Text = "Sp13"
        Me.Sp13.Width = 40
        '
        'Spieleinsatz
        '
        Me.Spieleinsatz.Text = "Einsatz in €"
        Me.Spieleinsatz.Width = 75
        '
        'Anzahl_Treffer_Rang1
        '
        Me.Anzahl_Treffer_Rang1.Text = "Treffer Rang 1"
        Me.Anzahl_Treffer_Rang1.Width = 65
        '
        'GK1_in_Euro
        '
        Me.GK1_in_Euro.Text = "GK1 in €"
        Me.GK1_in_Euro.Width = 75
        '
        'Anzahl_Treffer_Rang2
        '
        Me.Anzahl_Treffer_Rang2.Text = "Treffer Rang 2"
        Me.Anzahl_Treffer_Rang2.Width = 65
        '
        'GK2_in_Euro
        '
        Me.GK2_in_Euro.Text = "GK2 in €"
        '
        'Anzahl_Treffer_Rang3
        '
        Me.Anzahl_Treffer_Rang3.Text = "Treffer Rang 3"
        Me.Anzahl_Treffer_Rang3.Width = 65
        '
        'GK3_in_Euro
        '
        Me.GK3_in_Euro.Text = "GK3 in €"
        '
        'Anzahl_Treffer_Rang4
        '
        Me.Anzahl_Treffer_Rang4.Text = "Treffer Rang 4 "
        Me.Anzahl_Treffer_Rang4.Width = 65
        '
        'GK4_in_Euro
        '
        Me.GK4_in_Euro.Text = "GK4 in €"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.MintCream
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Button56)
        Me.Panel1.Controls.Add(Me.Button54)
        Me.Panel1.Controls.Add(Me.Button51)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button57)
        Me.Panel1.Controls.Add(Me.Button55)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1058, 72)
        Me.Panel1.TabIndex = 66
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 23)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Anzahl Ziehungen :  "
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.SpringGreen
        Me.Button56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(592, 12)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(200, 23)
        Me.Button56.TabIndex = 62
        Me.Button56.Text = "letzte Ziehung löschen"
        Me.Button56.UseVisualStyleBackColor = False
        Me.Button56.Visible = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.SpringGreen
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(210, 12)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(184, 23)
        Me.Button54.TabIndex = 60
        Me.Button54.Text = "neue Ziehung hinzufügen"
        Me.Button54.UseVisualStyleBackColor = False
        Me.Button54.Visible = False
        '
        'Button51
        '
        Me.Button51.Enabled = False
        Me.Button51.Location = New System.Drawing.Point(807, 37)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(72, 23)
        Me.Button51.TabIndex = 37
        Me.Button51.Text = "Button51"
        Me.Button51.Visible = False
        '
        'Button50
        '
        Me.Button50.Enabled = False
        Me.Button50.Location = New System.Drawing.Point(729, 37)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(72, 23)
        Me.Button50.TabIndex = 36
        Me.Button50.Text = "Button50"
        Me.Button50.Visible = False
        '
        'Button52
        '
        Me.Button52.Enabled = False
        Me.Button52.Location = New System.Drawing.Point(884, 37)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(80, 23)
        Me.Button52.TabIndex = 38
        Me.Button52.Text = "Button52"
        Me.Button52.Visible = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.SpringGreen
        Me.Button57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(798, 12)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(157, 23)
        Me.Button57.TabIndex = 63
        Me.Button57.Text = "Daten übernehmen"
        Me.Button57.UseVisualStyleBackColor = False
        Me.Button57.Visible = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.SpringGreen
        Me.Button55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button55.Location = New System.Drawing.Point(400, 12)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(184, 23)
        Me.Button55.TabIndex = 61
        Me.Button55.Text = "makierte Ziehung bearbeiten"
        Me.Button55.UseVisualStyleBackColor = False
        Me.Button55.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(129, 36)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(56, 20)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "0"
        '
        'Statistikmanuell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1058, 627)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Statistikmanuell"
        Me.Text = "Statistik manuell ändern"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Ziehungsnummer As System.Windows.Forms.ColumnHeader
    Friend WithEvents zTag As System.Windows.Forms.ColumnHeader
    Friend WithEvents zMonat As System.Windows.Forms.ColumnHeader
    Friend WithEvents zJahr As System.Windows.Forms.ColumnHeader
    Friend WithEvents VA As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp8 As System.Windows.Forms.ColumnHeader
    Public WithEvents Sp9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Sp13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Spieleinsatz As System.Windows.Forms.ColumnHeader
    Friend WithEvents Anzahl_Treffer_Rang1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GK1_in_Euro As System.Windows.Forms.ColumnHeader
    Friend WithEvents Anzahl_Treffer_Rang2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GK2_in_Euro As System.Windows.Forms.ColumnHeader
    Friend WithEvents Anzahl_Treffer_Rang3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GK3_in_Euro As System.Windows.Forms.ColumnHeader
    Friend WithEvents Anzahl_Treffer_Rang4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GK4_in_Euro As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox

End Class
