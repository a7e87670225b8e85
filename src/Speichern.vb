' Saves the current set of tip rows to a binary file the user picks, and lists those rows on the
' form for review. Button1_Click writes the row count, SystemZahl, three lookup bytes per row,
' nine extra bytes and the description from TextBox2. It reads these from the shared arrays
' Tippreihen2 and Vs. The load handler and aktualisieren_Click fill the same list and description
' from shared state, so the form shows whatever rows exist when it opens or is refreshed.
Option Strict On
Option Explicit On
Imports System.IO


Public Class speichern

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim tk, tka, tkk As String
        Dim k As Byte
        Dim tpr1 As Byte
        Dim tpr2 As Byte
        Dim tpr3 As Byte


        ' Both flags are shared state, and saving goes ahead only when registriert is True and
        ' Demo is False.
        If registriert = False Then
            MessageBox.Show("In dieser nicht registrierten Version ist das ausdrucken nicht möglich", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If
        If Demo = True Then
            MessageBox.Show("In der Demoversion ist das abspeichern nicht möglich", "Information", MessageBoxButtons.OK)
            Exit Sub
        ElseIf registriert = False Then
            MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If
        SaveFileDialog1.InitialDirectory = OrtEigeneDateien
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"


        Dim datei_ok As DialogResult = SaveFileDialog1.ShowDialog()

        ' DialogResult.OK is 1 and Cancel is 2, so the bitwise And gives 1 for OK and 0 for
        ' Cancel, and only a confirmed dialog writes a file.
        If (datei_ok And DialogResult.OK) <> 0 Then

            ' The wait cursor is set only on the save path, and the reset after the If block runs
            ' on both paths.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            TextBox1.Text = SaveFileDialog1.FileName
            Dim pfad As String = SaveFileDialog1.FileName

            Dim output As System.IO.FileStream
            Dim Writer As System.IO.BinaryWriter
            ' FileMode.Create replaces any existing file of that name instead of appending to it.
            output = New System.IO.FileStream(pfad, System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
            'Anbindung des Writers an den Fileoutput
            Writer = New System.IO.BinaryWriter(output)
            ' The header holds the row count and SystemZahl in their declared widths, so a reader
            ' must read them back with the same types.
            Writer.Write(AnzahlReihen2)
            Writer.Write(SystemZahl)

            For i = 1 To AnzahlReihen2
                ' Each row is split into three groups of five columns (1 to 5, 6 to 10 and 11 to
                ' 15) joined as text, so values 1,0,2,1,1 become "10211"; all 15 columns are read
                ' whatever SystemZahl is.
                tk = Tippreihen2(i, 1) & Tippreihen2(i, 2) & Tippreihen2(i, 3) & Tippreihen2(i, 4) & Tippreihen2(i, 5)
                tka = Tippreihen2(i, 6) & Tippreihen2(i, 7) & Tippreihen2(i, 8) & Tippreihen2(i, 9) & Tippreihen2(i, 10)
                tkk = Tippreihen2(i, 11) & Tippreihen2(i, 12) & Tippreihen2(i, 13) & Tippreihen2(i, 14) & Tippreihen2(i, 15)

                ' The search runs through all 243 entries of Vs with no early exit, so if a
                ' group's text appears more than once, the highest matching index is the one
                ' written.
                For k = 1 To 243 ' die Nummern finden in denen es steht
                    If tk = Vs(k) Then tpr1 = k

                    If tka = Vs(k) Then tpr2 = k

                    If tkk = Vs(k) Then tpr3 = k
                Next
                ' Three bytes are written per row, so the row section is 3 × AnzahlReihen2 bytes
                ' long.
                Writer.Write(tpr1)
                Writer.Write(tpr2)
                Writer.Write(tpr3)
            Next

            ' Nine more bytes follow the rows, each the tpr1 value left from the last row (0 if
            ' there were no rows), so the description starts 9 bytes after the row section.
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)

            ' BinaryWriter stores the string with a length prefix ahead of its encoded bytes, so a
            ' reader must use the matching ReadString.
            Writer.Write(TextBox2.Text) ' Beschreibung zum System

            Writer.Close()
            output.Close()

        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub speichern_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim zeile As String
        Dim j As Integer

        ListBox1.Items.Clear()
        ' Only the first Boxgrenze rows are listed, while the save routine still writes every row.
        For i = 1 To AnzahlReihen2

            If Boxgrenze < i Then
                Exit For
            End If

            zeile = ""
            For j = 1 To SystemZahl
                ' The list shows SystemZahl columns per row, unlike the saved form, which always
                ' groups columns 1 to 15.
                zeile = zeile & Tippreihen2(i, j).ToString & " "
            Next j
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & zeile)

        Next
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen2.ToString

        ' The shared description is copied into the editable box, and Button1_Click saves the box
        ' text rather than Tippsystem_Text.
        TextBox2.Text = Tippsystem_Text

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox2.Clear()
    End Sub


    ''' <summary>
    ''' The list and description are rebuilt the same way as in the load handler, so changes made
    ''' elsewhere to the shared rows show up without reopening the form. Any unsaved text in
    ''' TextBox2 is replaced.
    ''' </summary>
    Private Sub aktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisieren.Click
        Dim zeile As String
        Dim j As Integer

        ListBox1.Items.Clear()
        For i = 1 To AnzahlReihen2
            If Boxgrenze < i Then
                Exit For
            End If
            zeile = ""
            For j = 1 To SystemZahl
                zeile = zeile & Tippreihen2(i, j).ToString & " "
            Next j
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & zeile)
        Next i

        TextBox2.Text = Tippsystem_Text
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen2.ToString

    End Sub
End Class
