<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatistikSortierung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatistikSortierung))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Ziehungsnummer = New System.Windows.Forms.ColumnHeader
        Me.zTag = New System.Windows.Forms.ColumnHeader
        Me.zMonat = New System.Windows.Forms.ColumnHeader
        Me.zJahr = New System.Windows.Forms.ColumnHeader
        Me.VA = New System.Windows.Forms.ColumnHeader
        Me.Sp1 = New System.Windows.Forms.ColumnHeader
        Me.Sp2 = New System.Windows.Forms.ColumnHeader
        Me.Sp3 = New System.Windows.Forms.ColumnHeader
        Me.Sp4 = New System.Windows.Forms.ColumnHeader
        Me.Sp5 = New System.Windows.Forms.ColumnHeader
        Me.Sp6 = New System.Windows.Forms.ColumnHeader
        Me.Sp7 = New System.Windows.Forms.ColumnHeader
        Me.Sp8 = New System.Windows.Forms.ColumnHeader
        Me.Sp9 = New System.Windows.Forms.ColumnHeader
        Me.Sp10 = New System.Windows.Forms.ColumnHeader
        Me.Sp11 = New System.Windows.Forms.ColumnHeader
        Me.Sp12 = New System.Windows.Forms.ColumnHeader
        Me.Sp13 = New System.Windows.Forms.ColumnHeader
        Me.Spieleinsatz = New System.Windows.Forms.ColumnHeader
        Me.Anzahl_Treffer_Rang1 = New System.Windows.Forms.ColumnHeader
        Me.GK1_in_Euro = New System.Windows.Forms.ColumnHeader
        Me.Anzahl_Treffer_Rang2 = New System.Windows.Forms.ColumnHeader
        Me.GK2_in_Euro = New System.Windows.Forms.ColumnHeader
        Me.Anzahl_Treffer_Rang3 = New System.Windows.Forms.ColumnHeader
        Me.GK3_in_Euro = New System.Windows.Forms.ColumnHeader
        Me.Anzahl_Treffer_Rang4 = New System.Windows.Forms.ColumnHeader
        Me.GK4_in_Euro = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(920, 96)
        Me.Panel1.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(651, 9)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 23)
        Me.Button6.TabIndex = 72
        Me.Button6.Text = "sortiert nach Trefferbild"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(490, 9)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 23)
        Me.Button5.TabIndex = 71
        Me.Button5.Text = "sortiert nach Treffer Rang 1"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(246, 9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 23)
        Me.Button4.TabIndex = 70
        Me.Button4.Text = "sortiert nach VA"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 23)
        Me.Button1.TabIndex = 69
        Me.Button1.Text = "abwärts sortiert"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(15, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(181, 23)
        Me.Button3.TabIndex = 68
        Me.Button3.Text = "aufwärts sortiert"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(368, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 23)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "sortiert nach GK1"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 23)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Anzahl Ziehungen :  "
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(140, 9)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(56, 20)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "0"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.ListView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(20)
        Me.Panel2.Size = New System.Drawing.Size(920, 459)
        Me.Panel2.TabIndex = 1
        '
        'ListView1
        '
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Ziehungsnummer, Me.zTag, Me.zMonat, Me.zJahr, Me.VA, Me.Sp1, Me.Sp2, Me.Sp3, Me.Sp4, Me.Sp5, Me.Sp6, Me.Sp7, Me.Sp8, Me.Sp9, Me.Sp10, Me.Sp11, Me.Sp12, Me.Sp13, Me.Spieleinsatz, Me.Anzahl_Treffer_Rang1, Me.GK1_in_Euro, Me.Anzahl_Treffer_Rang2, Me.GK2_in_Euro, Me.Anzahl_Treffer_Rang3, Me.GK3_in_Euro, Me.Anzahl_Treffer_Rang4, Me.GK4_in_Euro, Me.ColumnHeader1})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.HoverSelection = True
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(20, 20)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(880, 419)
        Me.ListView1.TabIndex = 60
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Ziehungsnummer
        '
        Me.Ziehungsnummer.Text = "Sortierung"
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
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Tendenz"
        '
        'StatistikSortierung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 555)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StatistikSortierung"
        Me.Text = "Statistik Sortierung"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
