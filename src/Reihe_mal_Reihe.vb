''' <summary>
''' Reads two row files chosen by the user and builds every pairing of a row from the first with a
''' row from the second. Button1 and Button2 each read only a file's header, a row count and a row
''' width, into the fields below. Button3 then reopens both chosen files through the same dialogs,
''' decodes every row into a byte table and lists it. It then writes each pairing into the shared
''' table Tippreihen2, with the combined width in column 0. Every loop in Button3 takes its bounds
''' from the stored header values, so both files must be chosen before Button3 is used.
''' </summary>
Public Class Reihe_mal_Reihe
    ''' <summary>
    ''' Header values of the first file, set by Button1: how many rows Button3 decodes and how many
    ''' of each row's 15 decoded columns it shows and copies.
    ''' </summary>
    Private AnzahlReihenv1 As Integer
    ''' <summary>
    ''' The same two header values for the second file, set by Button2.
    ''' </summary>
    Private AnzahlReihenv2 As Integer
    Private Systemzahlv1 As Integer
    Private Systemzahlv2 As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing here does not change relative paths elsewhere.
        OpenFileDialog1.InitialDirectory = GetPath()
        OpenFileDialog1.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True

        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog1.FileName = "" Then
                    Exit Sub
                End If
                Using sr As New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                    Using br As New System.IO.BinaryReader(sr)
                        ' The header is a little-endian four-byte Int32 row count followed by one
                        ' width byte. Only these five bytes are read here; Button3 reads the rows.
                        AnzahlReihenv1 = br.ReadInt32()
                        Systemzahlv1 = br.ReadByte()
                        br.Close()
                        sr.Close()
                    End Using
                End Using
                TBAnzahlReihen1.Text = "Anzahl Reihen : " + AnzahlReihenv1.ToString
            End If
        Catch ex As Exception
            ' Covers a failed open and a file shorter than the header, where BinaryReader throws
            ' EndOfStreamException.
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Reached also when the dialog is cancelled, so the cursor is reset on every path that
        ' gets past the Try.
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Mirrors Button1 for the second file and TBAnzahlReihen2, so a change to the header layout
    ''' must be made in both handlers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog2.InitialDirectory = GetPath()
        OpenFileDialog2.Filter = "Totosysteme(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog2.RestoreDirectory = True

        Try
            If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor
                If OpenFileDialog2.FileName = "" Then
                    Exit Sub
                End If
                Using sr As New System.IO.FileStream(OpenFileDialog2.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                    Using br As New System.IO.BinaryReader(sr)
                        AnzahlReihenv2 = br.ReadInt32()
                        Systemzahlv2 = br.ReadByte()
                        br.Close()
                        sr.Close()
                    End Using
                End Using
                TBAnzahlReihen2.Text = "Anzahl Reihen : " + AnzahlReihenv2.ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Gesamtzahl As Integer
        Dim r, S As Integer

        Gesamtzahl = AnzahlReihenv1 + AnzahlReihenv2
        ' Indexes run 0 to 1500000 and 0 to 15, and rows are stored from 1. A header count above
        ' 1500000 raises an index exception that the matching Catch reports.
        Dim Tippreihen1(1500000, 15) As Byte
        Dim TippreihenSys2(1500000, 15) As Byte

        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()

        Cursor.Current = Cursors.WaitCursor

        ' The dialogs' FileName values are how Button3 finds the files, so nothing runs until both
        ' have been picked.
        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If

        If OpenFileDialog2.FileName = "" Then
            Exit Sub
        End If

        Dim Tipp_zeile As String
        Dim Anzahl2 As Integer

        Try
            Using sr As New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                Using br As New System.IO.BinaryReader(sr)

                    Dim Anzahl As Integer
                    Dim Systemzahl As Integer
                    Dim sz1, sz2, sz3 As Integer
                    ' The header is read again only to move the stream to the first row. The loop
                    ' count comes from AnzahlReihenv1, stored by Button1.
                    Anzahl = br.ReadInt32
                    Systemzahl = br.ReadByte
                    For r = 1 To AnzahlReihenv1
                        ' Each row is three bytes. Each byte is passed to Vs, and the first five
                        ' characters of the result are converted one by one with CInt, so the
                        ' second byte fills columns 6 to 10. A non-digit character makes CInt
                        ' throw, which ends up in the Catch below.
                        sz1 = br.ReadByte
                        sz2 = br.ReadByte
                        sz3 = br.ReadByte
                        Tippreihen1(r, 1) = CInt(Vs(sz1).Substring(0, 1))
                        Tippreihen1(r, 2) = CInt(Vs(sz1).Substring(1, 1))
                        Tippreihen1(r, 3) = CInt(Vs(sz1).Substring(2, 1))
                        Tippreihen1(r, 4) = CInt(Vs(sz1).Substring(3, 1))
                        Tippreihen1(r, 5) = CInt(Vs(sz1).Substring(4, 1))

                        Tippreihen1(r, 6) = CInt(Vs(sz2).Substring(0, 1))
                        Tippreihen1(r, 7) = CInt(Vs(sz2).Substring(1, 1))
                        Tippreihen1(r, 8) = CInt(Vs(sz2).Substring(2, 1))
                        Tippreihen1(r, 9) = CInt(Vs(sz2).Substring(3, 1))
                        Tippreihen1(r, 10) = CInt(Vs(sz2).Substring(4, 1))

                        Tippreihen1(r, 11) = CInt(Vs(sz3).Substring(0, 1))
                        Tippreihen1(r, 12) = CInt(Vs(sz3).Substring(1, 1))
                        Tippreihen1(r, 13) = CInt(Vs(sz3).Substring(2, 1))
                        Tippreihen1(r, 14) = CInt(Vs(sz3).Substring(3, 1))
                        Tippreihen1(r, 15) = CInt(Vs(sz3).Substring(4, 1))

                    Next r
                    br.Close()
                    sr.Close()
                End Using
            End Using

            For r = 1 To AnzahlReihenv1
                ' Boxgrenze limits only the list entries; every row was already decoded above.
                If r > Boxgrenze Then
                    Continue For
                End If
                Tipp_zeile = ""
                ' Only the first Systemzahlv1 of the 15 decoded columns are shown.
                For S = 1 To Systemzahlv1
                    Tipp_zeile = Tipp_zeile + Tippreihen1(r, S).ToString + " "
                Next S
                ListBox1.Items.Add("Nr.: " + r.ToString + " - " + Tipp_zeile)
            Next r
        Catch ex As Exception
            ' Exit Sub here skips the second file and the combining step.
            MessageBox.Show(ex.Message, "Fehler beim laden der ersten Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        Try
            Using sr As New System.IO.FileStream(OpenFileDialog2.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                Using br As New System.IO.BinaryReader(sr)
                    Dim Anzahl As Integer
                    Dim Systemzahl As Integer
                    Dim sz1, sz2, sz3 As Integer

                    Anzahl = br.ReadInt32
                    Systemzahl = br.ReadByte
                    ' Same decoding as for the first file, bounded by Button2's stored count.
                    For r = 1 To AnzahlReihenv2
                        sz1 = br.ReadByte
                        sz2 = br.ReadByte
                        sz3 = br.ReadByte
                        TippreihenSys2(r, 1) = CInt(Vs(sz1).Substring(0, 1))
                        TippreihenSys2(r, 2) = CInt(Vs(sz1).Substring(1, 1))
                        TippreihenSys2(r, 3) = CInt(Vs(sz1).Substring(2, 1))
                        TippreihenSys2(r, 4) = CInt(Vs(sz1).Substring(3, 1))
                        TippreihenSys2(r, 5) = CInt(Vs(sz1).Substring(4, 1))

                        TippreihenSys2(r, 6) = CInt(Vs(sz2).Substring(0, 1))
                        TippreihenSys2(r, 7) = CInt(Vs(sz2).Substring(1, 1))
                        TippreihenSys2(r, 8) = CInt(Vs(sz2).Substring(2, 1))
                        TippreihenSys2(r, 9) = CInt(Vs(sz2).Substring(3, 1))
                        TippreihenSys2(r, 10) = CInt(Vs(sz2).Substring(4, 1))

                        TippreihenSys2(r, 11) = CInt(Vs(sz3).Substring(0, 1))
                        TippreihenSys2(r, 12) = CInt(Vs(sz3).Substring(1, 1))
                        TippreihenSys2(r, 13) = CInt(Vs(sz3).Substring(2, 1))
                        TippreihenSys2(r, 14) = CInt(Vs(sz3).Substring(3, 1))
                        TippreihenSys2(r, 15) = CInt(Vs(sz3).Substring(4, 1))
                    Next r
                    br.Close()
                    sr.Close()
                End Using
            End Using
            For r = 1 To AnzahlReihenv2
                If r > Boxgrenze Then
                    Continue For
                End If
                Tipp_zeile = ""
                For S = 1 To Systemzahlv2
                    Tipp_zeile = Tipp_zeile + TippreihenSys2(r, S).ToString + " "
                Next S
                ListBox2.Items.Add("Nr.: " + r.ToString + " - " + Tipp_zeile)
            Next r

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden der zweiten Datei", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            ' Anzahl2 starts at 0 on each click and numbers the pairs row by row. With 3 rows in
            ' the first file and 4 in the second, the pair r=2, i3=3 is number 7, and there are 12
            ' pairs in all.
            For r = 1 To AnzahlReihenv1
                For i3 = 1 To AnzahlReihenv2
                    Anzahl2 = Anzahl2 + 1
                    ' Column 0 holds the combined width, for example 11 + 4 = 15. The first row
                    ' fills columns 1 to 11, and the second row is shifted by Systemzahlv1 into
                    ' columns 12 to 15.
                    Tippreihen2(Anzahl2, 0) = Systemzahlv1 + Systemzahlv2
                    For S = 1 To Systemzahlv1
                        Tippreihen2(Anzahl2, S) = Tippreihen1(r, S)
                    Next S
                    For S = 1 To Systemzahlv2
                        Tippreihen2(Anzahl2, Systemzahlv1 + S) = TippreihenSys2(i3, S)
                    Next S

                    ' This skips only the list entry. Tippreihen2 still receives every pair.
                    If Anzahl2 > Boxgrenze Then
                        Continue For
                    End If

                    Tipp_zeile = ""
                    For S = 1 To Systemzahlv1 + Systemzahlv2
                        Tipp_zeile = Tipp_zeile + Tippreihen2(Anzahl2, S).ToString + " "
                    Next S
                    ListBox3.Items.Add("Nr.: " + Anzahl2.ToString + " - " + Tipp_zeile)

                Next i3
            Next r

            Label4.Text = "Anzahl Reihen : " + Anzahl2.ToString

            Cursor.Current = Cursors.Default
            ' AnzahlReihen2 publishes the pair count beside Tippreihen2. The checks below set it
            ' back to 0, while ListBox3 and Label4 still show the pairs.
            AnzahlReihen2 = Anzahl2

            ' Two separate gates: the feature flag in slot 5 is checked first, then the general
            ' registration. Either one shows TextBox353 and leaves before the cursor line is
            ' reached again.
            If registriert_CB(5) = False Then
                MessageBox.Show("Diese Funktion ist in dieser Version, nur zu Testzwecken. Wenn Ihnen diese Funktion gefällt können Sie diese gerne dazubuchen.", "Information", MessageBoxButtons.OK)
                TextBox353.Visible = True
                AnzahlReihen2 = 0
                Exit Sub
            End If
            If registriert = False Then
                MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
                TextBox353.Visible = True
                AnzahlReihen2 = 0
                Exit Sub
            End If

        Catch ex As Exception
            ' Catches any failure while writing into Tippreihen2 or filling ListBox3.
            MessageBox.Show(ex.Message, "Fehler beim zusammenfügen", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
End Class
