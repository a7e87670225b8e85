' Merges up to five binary tip-row files into the shared Tippreihen2 table and lists the result.
' Each of the five load buttons lets the user pick a file, reads only its header into the matching
' AnzahlReihenv and Systemzahlv fields, and shows the row count. The header is an Int32 row count
' followed by one system-number byte. Button3 then reopens every chosen file, skips that five-byte
' header, and expands each three-byte row into fifteen digits through the Vs lookup, placing the
' files' rows one after another. Files one and two must be loaded before merging, files three to
' five are optional, and the counts from the load step decide how many rows are read.
Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' State lives in the fields below between the load clicks and the merge click, so loading a slot
''' again replaces only that slot's count and system number.
''' </summary>
Public Class Zusammenfügen
    ''' <summary>
    ''' Row count from the header of each slot's file; Button3 uses these to give each file its own
    ''' consecutive block of rows.
    ''' </summary>
    Dim AnzahlReihenv1 As Integer
    Dim AnzahlReihenv2 As Integer
    Dim AnzahlReihenv3 As Integer
    Dim AnzahlReihenv4 As Integer
    Dim AnzahlReihenv5 As Integer
    ''' <summary>
    ''' System-number byte from each header; the merge takes the largest of the five as the number
    ''' of columns to print.
    ''' </summary>
    Dim Systemzahlv1 As Integer
    Dim Systemzahlv2 As Integer
    Dim Systemzahlv3 As Integer
    Dim Systemzahlv4 As Integer
    Dim Systemzahlv5 As Integer
    Dim Tippsystem_TextV1 As Integer
    Dim Tippsystem_TextV2 As Integer
    Dim Tippsystem_TextV3 As Integer
    Dim Tippsystem_TextV4 As Integer
    Dim Tippsystem_TextV5 As Integer
    ''' <summary>
    ''' Loads only the header of file one: four bytes give the row count and one byte the system
    ''' number, then the file is closed again; the rows themselves are read later by Button3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '# Variablen 
        Dim datei1 As System.IO.FileStream = Nothing
        Dim datei2 As System.IO.BinaryReader

        '# Laden der ersten Datei
        OpenFileDialog1.InitialDirectory = [Global].GetPath()
        OpenFileDialog1.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True
        Try
            ' Only an OK result proceeds here, while the other loaders test against
            ' DialogResult.None instead.
            If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog1.FileName = "" Then Exit Sub
                datei1 = New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                datei2 = New System.IO.BinaryReader(datei1)
                TextBox1.Text = OpenFileDialog1.FileName
                AnzahlReihenv1 = datei2.ReadInt32
                Systemzahlv1 = datei2.ReadByte
                ' Closing the BinaryReader also closes datei1, so the Close after it and the one
                ' in Finally act on an already closed stream, which has no effect.
                datei2.Close()
                datei1.Close()
                Label2.Text = "Anzahl Reihen : " + AnzahlReihenv1.ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Covers the path where reading threw before the explicit Close, for example a file
            ' shorter than five bytes raising EndOfStreamException.
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        ' Reached only when the handler did not leave early through Exit Sub above.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Same header load as Button1, for the second slot, feeding AnzahlReihenv2 and Systemzahlv2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '# Variablen 
        Dim datei1 As System.IO.FileStream = Nothing
        Dim datei2 As System.IO.BinaryReader

        '# Laden der zweiten Datei
        OpenFileDialog2.InitialDirectory = [Global].GetPath()
        OpenFileDialog2.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog2.RestoreDirectory = True
        Try
            ' Any result except None passes, so after Cancel the empty-name check below is what
            ' stops a slot that was never chosen; a slot chosen earlier keeps its name and is read
            ' again.
            If OpenFileDialog2.ShowDialog <> DialogResult.None Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog2.FileName = "" Then Exit Sub
                datei1 = New System.IO.FileStream(OpenFileDialog2.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                datei2 = New System.IO.BinaryReader(datei1)
                TextBox2.Text = OpenFileDialog2.FileName
                AnzahlReihenv2 = datei2.ReadInt32
                Systemzahlv2 = datei2.ReadByte
                datei2.Close()
                datei1.Close()
                Label3.Text = "Anzahl Reihen : " + AnzahlReihenv2.ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Rebuilds Tippreihen2 from all chosen files, each in its own Try so a failing file is
    ''' reported and the others are still merged, then lists the rows in ListBox3 and publishes the
    ''' totals.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '# Variablen 
        Dim datei1 As FileStream = Nothing
        Dim datei2 As BinaryReader
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        ' Total rows across all five slots, where unloaded slots add 0. Each file's loop bounds
        ' are cut from this total: counts 10, 20, 5, 0, 0 give 35, with file one in rows 1–10,
        ' file two in 11–30 and file three in 31–35.
        Dim anzahl As Integer = AnzahlReihenv1 + AnzahlReihenv2 + AnzahlReihenv3 + AnzahlReihenv4 + AnzahlReihenv5
        Dim ausgabe As String

        ListBox3.Items.Clear()
        Cursor.Current = Cursors.WaitCursor

        ' Both mandatory files must have been picked; returning here leaves ListBox3 already
        ' cleared and the wait cursor set.
        If OpenFileDialog1.FileName = "" Then Exit Sub
        If OpenFileDialog2.FileName = "" Then Exit Sub
        ' The widest system among the loaded files sets how many of the fifteen stored columns are
        ' printed below; empty slots add 0 and do not lower the maximum.
        SystemZahl = {Systemzahlv1, Systemzahlv2, Systemzahlv3, Systemzahlv4, Systemzahlv5}.Max()

        '##############################erste Datei laden##############
        Try
            datei1 = New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
            datei2 = New BinaryReader(datei1)
            ' The header is read again only to skip its five bytes, because the loop bounds come
            ' from the counts saved at load time.
            datei2.ReadInt32()  '# Anzahl Reihen
            datei2.ReadByte()  '# Systemzahl

            ' Each row is three bytes. Every byte is an index into Vs, and the first five
            ' characters of that entry become five numeric columns, so three bytes fill columns
            ' 1–15.
            For i = 1 To AnzahlReihenv1
                j = datei2.ReadByte
                k = datei2.ReadByte
                l = datei2.ReadByte


                ' CInt on a one-character substring throws if the character is not numeric, and
                ' Substring throws if Vs(j) has fewer than five characters; the Catch then drops
                ' the rest of this file and the merge goes on with the next one.
                Tippreihen2(i, 1) = CInt(Vs(j).Substring(0, 1))
                Tippreihen2(i, 2) = CInt(Vs(j).Substring(1, 1))
                Tippreihen2(i, 3) = CInt(Vs(j).Substring(2, 1))
                Tippreihen2(i, 4) = CInt(Vs(j).Substring(3, 1))
                Tippreihen2(i, 5) = CInt(Vs(j).Substring(4, 1))

                ' For example, if Vs(k) held "10212", columns 6–10 of this row would become 1, 0,
                ' 2, 1 and 2.
                Tippreihen2(i, 6) = CInt(Vs(k).Substring(0, 1))
                Tippreihen2(i, 7) = CInt(Vs(k).Substring(1, 1))
                Tippreihen2(i, 8) = CInt(Vs(k).Substring(2, 1))
                Tippreihen2(i, 9) = CInt(Vs(k).Substring(3, 1))
                Tippreihen2(i, 10) = CInt(Vs(k).Substring(4, 1))

                Tippreihen2(i, 11) = CInt(Vs(l).Substring(0, 1))
                Tippreihen2(i, 12) = CInt(Vs(l).Substring(1, 1))
                Tippreihen2(i, 13) = CInt(Vs(l).Substring(2, 1))
                Tippreihen2(i, 14) = CInt(Vs(l).Substring(3, 1))
                Tippreihen2(i, 15) = CInt(Vs(l).Substring(4, 1))
            Next

            datei2.Close()
            datei1.Close()

        Catch ex As Exception
            ' A failure is only reported; rows of this file not yet written keep whatever
            ' Tippreihen2 held before.
            MessageBox.Show(ex.Message, "Fehler beim laden der ersten Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        '##############################zweite Datei laden###############
        Try
            datei1 = New FileStream(OpenFileDialog2.FileName, FileMode.Open, FileAccess.Read)
            datei2 = New BinaryReader(datei1)
            datei2.ReadInt32()  '# Anzahl Reihen
            datei2.ReadByte()  '# Systemzahl


            ' The upper bound reduces to AnzahlReihenv1 + AnzahlReihenv2, so the second file's
            ' rows follow directly after the first file's.
            For i = AnzahlReihenv1 + 1 To anzahl - AnzahlReihenv3 - AnzahlReihenv4 - AnzahlReihenv5
                j = datei2.ReadByte
                k = datei2.ReadByte
                l = datei2.ReadByte


                Tippreihen2(i, 1) = CInt(Vs(j).Substring(0, 1))
                Tippreihen2(i, 2) = CInt(Vs(j).Substring(1, 1))
                Tippreihen2(i, 3) = CInt(Vs(j).Substring(2, 1))
                Tippreihen2(i, 4) = CInt(Vs(j).Substring(3, 1))
                Tippreihen2(i, 5) = CInt(Vs(j).Substring(4, 1))

                Tippreihen2(i, 6) = CInt(Vs(k).Substring(0, 1))
                Tippreihen2(i, 7) = CInt(Vs(k).Substring(1, 1))
                Tippreihen2(i, 8) = CInt(Vs(k).Substring(2, 1))
                Tippreihen2(i, 9) = CInt(Vs(k).Substring(3, 1))
                Tippreihen2(i, 10) = CInt(Vs(k).Substring(4, 1))

                Tippreihen2(i, 11) = CInt(Vs(l).Substring(0, 1))
                Tippreihen2(i, 12) = CInt(Vs(l).Substring(1, 1))
                Tippreihen2(i, 13) = CInt(Vs(l).Substring(2, 1))
                Tippreihen2(i, 14) = CInt(Vs(l).Substring(3, 1))
                Tippreihen2(i, 15) = CInt(Vs(l).Substring(4, 1))
            Next

            datei2.Close()
            datei1.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden der zweiten Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        '###############################dritte Datei laden###############
        Try
            ' Optional slot: a dialog that was never used has an empty FileName and its count
            ' field is still 0, so both this block and its row range are skipped.
            If OpenFileDialog3.FileName <> "" Then

                datei1 = New FileStream(OpenFileDialog3.FileName, FileMode.Open, FileAccess.Read)
                datei2 = New BinaryReader(datei1)

                datei2.ReadInt32()  '# Anzahl Reihen
                datei2.ReadByte()  '# Systemzahl

                ' The block ends at AnzahlReihenv1 + AnzahlReihenv2 + AnzahlReihenv3, so it fits
                ' between file two and file four.
                For i = AnzahlReihenv1 + AnzahlReihenv2 + 1 To anzahl - AnzahlReihenv4 - AnzahlReihenv5
                    j = datei2.ReadByte
                    k = datei2.ReadByte
                    l = datei2.ReadByte


                    Tippreihen2(i, 1) = CInt(Vs(j).Substring(0, 1))
                    Tippreihen2(i, 2) = CInt(Vs(j).Substring(1, 1))
                    Tippreihen2(i, 3) = CInt(Vs(j).Substring(2, 1))
                    Tippreihen2(i, 4) = CInt(Vs(j).Substring(3, 1))
                    Tippreihen2(i, 5) = CInt(Vs(j).Substring(4, 1))

                    Tippreihen2(i, 6) = CInt(Vs(k).Substring(0, 1))
                    Tippreihen2(i, 7) = CInt(Vs(k).Substring(1, 1))
                    Tippreihen2(i, 8) = CInt(Vs(k).Substring(2, 1))
                    Tippreihen2(i, 9) = CInt(Vs(k).Substring(3, 1))
                    Tippreihen2(i, 10) = CInt(Vs(k).Substring(4, 1))

                    Tippreihen2(i, 11) = CInt(Vs(l).Substring(0, 1))
                    Tippreihen2(i, 12) = CInt(Vs(l).Substring(1, 1))
                    Tippreihen2(i, 13) = CInt(Vs(l).Substring(2, 1))
                    Tippreihen2(i, 14) = CInt(Vs(l).Substring(3, 1))
                    Tippreihen2(i, 15) = CInt(Vs(l).Substring(4, 1))
                Next
                datei1.Close()
            End If
        Catch ex As Exception
            ' As with the mandatory files, the error is shown and the merge continues with the
            ' fourth slot.
            MessageBox.Show(ex.Message, "Fehler beim laden der dritten Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try

        '#########################vierte Datei laden##################
        Try
            If OpenFileDialog4.FileName <> "" Then

                datei1 = New FileStream(OpenFileDialog4.FileName, FileMode.Open, FileAccess.Read)
                datei2 = New BinaryReader(datei1)

                datei2.ReadInt32()  '# Anzahl Reihen
                datei2.ReadByte()  '# Systemzahl

                ' The block starts after the first three counts and ends at the sum of the first
                ' four counts.
                For i = AnzahlReihenv1 + AnzahlReihenv2 + AnzahlReihenv3 + 1 To anzahl - AnzahlReihenv5
                    j = datei2.ReadByte
                    k = datei2.ReadByte
                    l = datei2.ReadByte


                    Tippreihen2(i, 1) = CInt(Vs(j).Substring(0, 1))
                    Tippreihen2(i, 2) = CInt(Vs(j).Substring(1, 1))
                    Tippreihen2(i, 3) = CInt(Vs(j).Substring(2, 1))
                    Tippreihen2(i, 4) = CInt(Vs(j).Substring(3, 1))
                    Tippreihen2(i, 5) = CInt(Vs(j).Substring(4, 1))

                    Tippreihen2(i, 6) = CInt(Vs(k).Substring(0, 1))
                    Tippreihen2(i, 7) = CInt(Vs(k).Substring(1, 1))
                    Tippreihen2(i, 8) = CInt(Vs(k).Substring(2, 1))
                    Tippreihen2(i, 9) = CInt(Vs(k).Substring(3, 1))
                    Tippreihen2(i, 10) = CInt(Vs(k).Substring(4, 1))

                    Tippreihen2(i, 11) = CInt(Vs(l).Substring(0, 1))
                    Tippreihen2(i, 12) = CInt(Vs(l).Substring(1, 1))
                    Tippreihen2(i, 13) = CInt(Vs(l).Substring(2, 1))
                    Tippreihen2(i, 14) = CInt(Vs(l).Substring(3, 1))
                    Tippreihen2(i, 15) = CInt(Vs(l).Substring(4, 1))
                Next
                datei2.Close()
                datei1.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden der vierten Datei.",
                          MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try

        '#########################fünfte Datei laden################
        Try
            ' Same optional check as for the third and fourth slots.
            If OpenFileDialog5.FileName <> "" Then

                datei1 = New FileStream(OpenFileDialog5.FileName, FileMode.Open, FileAccess.Read)
                datei2 = New BinaryReader(datei1)

                datei2.ReadInt32()  '# Anzahl Reihen
                datei2.ReadByte()  '# Systemzahl

                ' The fifth file fills the last block, up to the total anzahl.
                For i = AnzahlReihenv1 + AnzahlReihenv2 + AnzahlReihenv3 + AnzahlReihenv4 + 1 To anzahl
                    j = datei2.ReadByte
                    k = datei2.ReadByte
                    l = datei2.ReadByte


                    Tippreihen2(i, 1) = CInt(Vs(j).Substring(0, 1))
                    Tippreihen2(i, 2) = CInt(Vs(j).Substring(1, 1))
                    Tippreihen2(i, 3) = CInt(Vs(j).Substring(2, 1))
                    Tippreihen2(i, 4) = CInt(Vs(j).Substring(3, 1))
                    Tippreihen2(i, 5) = CInt(Vs(j).Substring(4, 1))

                    Tippreihen2(i, 6) = CInt(Vs(k).Substring(0, 1))
                    Tippreihen2(i, 7) = CInt(Vs(k).Substring(1, 1))
                    Tippreihen2(i, 8) = CInt(Vs(k).Substring(2, 1))
                    Tippreihen2(i, 9) = CInt(Vs(k).Substring(3, 1))
                    Tippreihen2(i, 10) = CInt(Vs(k).Substring(4, 1))

                    Tippreihen2(i, 11) = CInt(Vs(l).Substring(0, 1))
                    Tippreihen2(i, 12) = CInt(Vs(l).Substring(1, 1))
                    Tippreihen2(i, 13) = CInt(Vs(l).Substring(2, 1))
                    Tippreihen2(i, 14) = CInt(Vs(l).Substring(3, 1))
                    Tippreihen2(i, 15) = CInt(Vs(l).Substring(4, 1))
                Next
                datei2.Close()
                datei1.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden der fünften Datei.",
                          MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try

        '########################## Reihen in die Liste übertragen###############
        Try
            ' The list shows at most Boxgrenze entries, but the full total is still stored in
            ' AnzahlReihen2 below.
            For i = 1 To anzahl
                If i > Boxgrenze Then Exit For
                ausgabe = ""
                ' Prints columns 1 to SystemZahl: with SystemZahl 12, only the first twelve of the
                ' fifteen stored digits of each row appear, because every row is always filled in
                ' all fifteen columns.
                For j = 1 To SystemZahl
                    ausgabe = ausgabe + Tippreihen2(i, j).ToString + " "
                Next
                ' Entries read like "Nr.: 3 - " followed by the digits, each with a trailing
                ' space.
                ListBox3.Items.Add("Nr.: " + i.ToString + " - " + ausgabe)
            Next

            Label4.Text = "Anzahl Reihen : " + anzahl.ToString
            Cursor.Current = Cursors.Default
            ' Stores the merged row count in shared state next to Tippreihen2 and SystemZahl, so
            ' the three together describe the merged table.
            AnzahlReihen2 = anzahl
            Tippsystem_Text = Tippsystem_TextV1 + Tippsystem_TextV2 + Tippsystem_TextV3 + Tippsystem_TextV4 + Tippsystem_TextV5

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim zusammenfügen", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Header load for the third, optional slot, with the same steps as Button2, including
    ''' proceeding on any dialog result except None.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '# Variablen 
        Dim datei1 As System.IO.FileStream = Nothing
        Dim datei2 As System.IO.BinaryReader

        '# Laden der dritten Datei
        OpenFileDialog3.InitialDirectory = [Global].GetPath()
        OpenFileDialog3.Filter = "Totosysteme(*.ToJ)|*.TOJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog3.RestoreDirectory = True
        Try
            If OpenFileDialog3.ShowDialog <> DialogResult.None Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog3.FileName = "" Then Exit Sub
                datei1 = New System.IO.FileStream(OpenFileDialog3.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                datei2 = New System.IO.BinaryReader(datei1)
                TextBox3.Text = OpenFileDialog3.FileName
                AnzahlReihenv3 = datei2.ReadInt32
                ' Systemzahlv3 joins the maximum that Button3 takes at merge time.
                Systemzahlv3 = datei2.ReadByte
                datei2.Close()
                datei1.Close()
                Label5.Text = "Anzahl Reihen : " + AnzahlReihenv3.ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Header load for the fourth, optional slot, feeding AnzahlReihenv4 and Systemzahlv4 for the
    ''' merge.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        '# Variablen 
        Dim datei1 As System.IO.FileStream = Nothing
        Dim datei2 As System.IO.BinaryReader

        '# Laden der vierten Datei
        OpenFileDialog4.InitialDirectory = [Global].GetPath()
        OpenFileDialog4.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog4.RestoreDirectory = True
        Try
            If OpenFileDialog4.ShowDialog <> DialogResult.None Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog4.FileName = "" Then Exit Sub
                datei1 = New System.IO.FileStream(OpenFileDialog4.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                datei2 = New System.IO.BinaryReader(datei1)
                TextBox4.Text = OpenFileDialog4.FileName
                ' This count sets where the fifth file's block begins, because the fifth loop
                ' starts after the sum of the first four counts.
                AnzahlReihenv4 = datei2.ReadInt32
                Systemzahlv4 = datei2.ReadByte
                datei2.Close()
                datei1.Close()
                Label6.Text = "Anzahl Reihen : " + AnzahlReihenv4.ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Header load for the fifth, optional slot, feeding AnzahlReihenv5 and Systemzahlv5 for the
    ''' merge.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        '# Variablen 
        Dim datei1 As System.IO.FileStream = Nothing
        Dim datei2 As System.IO.BinaryReader

        '# Laden der fünften Datei
        OpenFileDialog5.InitialDirectory = [Global].GetPath()
        OpenFileDialog5.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog5.RestoreDirectory = True
        Try
            If OpenFileDialog5.ShowDialog <> DialogResult.None Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog5.FileName = "" Then Exit Sub
                datei1 = New System.IO.FileStream(OpenFileDialog5.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                datei2 = New System.IO.BinaryReader(datei1)
                TextBox5.Text = OpenFileDialog5.FileName
                ' This count extends anzahl in Button3, and the fifth file's loop runs up to that
                ' total.
                AnzahlReihenv5 = datei2.ReadInt32
                Systemzahlv5 = datei2.ReadByte
                datei2.Close()
                datei1.Close()
                Label7.Text = "Anzahl Reihen : " + AnzahlReihenv5.ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If datei1 IsNot Nothing Then datei1.Close()
        End Try
        Cursor.Current = Cursors.Default
    End Sub
End Class
