' Loads several system files in two stages that share the class fields. The first button reads
' only each chosen file's header (a row count and a system number) and keeps the file names. The
' second button then reopens the same files in the same order, decodes every row into Tippreihen2
' with continuous numbering across files, and lists them. The second button does nothing until the
' first has read at least one file.
Imports System.IO
Public Class MehrereDateien
    ''' <summary>
    ''' Slots 1 to AnzahlSysteme hold each file's row count; slot 0 holds the running total over all
    ''' files.
    ''' </summary>
    Private AnzahlReihenv(1000) As Integer
    Private Systemzahlv(1000) As Byte
    Private AnzahlSysteme As Integer
    ''' <summary>
    ''' Kept so that Button3 reopens exactly the files whose headers were counted.
    ''' </summary>
    Private filenamen() As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.InitialDirectory = GetPath()
        OpenFileDialog1.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True
        TextBox1.Text = ""
        ' The counters are reset before the dialog opens, so a cancelled dialog leaves Button3
        ' with nothing to load.
        AnzahlReihenv(0) = 0
        AnzahlSysteme = 0
        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog1.FileName = "" Then Exit Sub
                filenamen = OpenFileDialog1.FileNames
                Dim Anzahl As Integer = filenamen.Length
                For i = 1 To Anzahl
                    Using fs As New FileStream(filenamen(i - 1), FileMode.Open, FileAccess.Read)
                        Using r As New BinaryReader(fs)
                            TextBox1.AppendText(filenamen(i - 1) + Chr(13) + Chr(10))

                            ' The header is a 4-byte row count followed by one byte, 5 bytes in
                            ' all.
                            AnzahlReihenv(i) = r.ReadInt32
                            Systemzahlv(i) = r.ReadByte
                            r.Close()
                            fs.Close()
                        End Using
                    End Using
                    AnzahlReihenv(0) += AnzahlReihenv(i)
                    ' This is set only after file i has been read, so if a later file throws, only
                    ' the files read before it are counted.
                    AnzahlSysteme = i
                    Label2.Text = "Anzahl Reihen : " & AnzahlReihenv(0).ToString
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Anzahlr As Integer = 0
        ListBox3.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        If AnzahlSysteme = 0 Then Exit Sub
        ' Slot 0 is skipped because it is never written. For example, files with bytes 11 and 13
        ' give SystemZahl 13, and that many columns are shown later.
        SystemZahl = Systemzahlv.Skip(1).Take(AnzahlSysteme).Max()
        Try
            For n As Integer = 1 To AnzahlSysteme
                Using fs As New FileStream(filenamen(n - 1), FileMode.Open, FileAccess.Read)
                    Using r As New BinaryReader(fs)
                        ' The 5 header bytes are skipped so that the reader stands at the first
                        ' row.
                        r.ReadInt32()
                        r.ReadByte()
                        ' Each row is three bytes. Anzahlr keeps counting across files, so with
                        ' files of 10 and 5 rows the second file fills rows 11 to 15.
                        For i As Integer = 1 To AnzahlReihenv(n)
                            Anzahlr += 1
                            Dim a As Integer = r.ReadByte
                            Dim b As Integer = r.ReadByte
                            Dim c As Integer = r.ReadByte

                            ' Each byte indexes Vs, and the first five characters of that entry
                            ' become one digit each. Bytes a, b and c fill columns 1–5, 6–10 and
                            ' 11–15.
                            Tippreihen2(Anzahlr, 1) = CInt(Vs(a).Substring(0, 1))
                            Tippreihen2(Anzahlr, 2) = CInt(Vs(a).Substring(1, 1))
                            Tippreihen2(Anzahlr, 3) = CInt(Vs(a).Substring(2, 1))
                            Tippreihen2(Anzahlr, 4) = CInt(Vs(a).Substring(3, 1))
                            Tippreihen2(Anzahlr, 5) = CInt(Vs(a).Substring(4, 1))

                            Tippreihen2(Anzahlr, 6) = CInt(Vs(b).Substring(0, 1))
                            Tippreihen2(Anzahlr, 7) = CInt(Vs(b).Substring(1, 1))
                            Tippreihen2(Anzahlr, 8) = CInt(Vs(b).Substring(2, 1))
                            Tippreihen2(Anzahlr, 9) = CInt(Vs(b).Substring(3, 1))
                            Tippreihen2(Anzahlr, 10) = CInt(Vs(b).Substring(4, 1))

                            Tippreihen2(Anzahlr, 11) = CInt(Vs(c).Substring(0, 1))
                            Tippreihen2(Anzahlr, 12) = CInt(Vs(c).Substring(1, 1))
                            Tippreihen2(Anzahlr, 13) = CInt(Vs(c).Substring(2, 1))
                            Tippreihen2(Anzahlr, 14) = CInt(Vs(c).Substring(3, 1))
                            Tippreihen2(Anzahlr, 15) = CInt(Vs(c).Substring(4, 1))
                        Next
                        r.Close()
                        fs.Close()
                    End Using
                End Using
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden der ersten Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor.Current = Cursors.Default
            Exit Sub
        End Try

        Try
            For n As Integer = 1 To AnzahlReihenv(0)
                ' Only the displayed rows are capped at Boxgrenze; all rows stay in Tippreihen2.
                If n > Boxgrenze Then Exit For
                Dim s As String = ""
                For i As Integer = 1 To SystemZahl
                    s = s & Tippreihen2(n, i).ToString & " "
                Next
                ListBox3.Items.Add("Nr.: " & n.ToString & " - " & s)
            Next
            Label4.Text = "Anzahl Reihen insgesamt: " & Anzahlr.ToString
            Cursor.Current = Cursors.Default
            ' The total number of decoded rows is published here for use outside this form.
            AnzahlReihen2 = Anzahlr
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim zusammenfügen", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
