''' <summary>
''' This form loads a saved Mivovel system file into the shared row arrays and shows what it read.
''' </summary>
Public Class laden

    Private Sub laden_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim t As Integer
        Dim text As String
        Dim zeile As String
        Dim reader As System.IO.BinaryReader
        Dim stream As System.IO.FileStream = Nothing
        Dim filename As String

        ' Clearing first means a reload replaces the previous listing instead of appending to it.
        ListBox1.Items.Clear()

        OpenFileDialog1.InitialDirectory = OrtEigeneDateien
        OpenFileDialog1.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True

        Try

            Cursor.Current = Cursors.WaitCursor

            'Datei öffnen
            If Autoload = False Then

                ' In manual mode, a cancelled dialog or an empty file name ends the load before
                ' any shared variable is changed.
                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                    If OpenFileDialog1.FileName = "" Then
                        Exit Sub
                    End If

                Else

                    Exit Sub

                End If

            End If

            If Autoload = True Then

                ' In autoload mode no dialog is shown, and the path in Autoloadsystem is used as
                ' the file name, so the empty-name check below also covers this path.
                OpenFileDialog1.FileName = Autoloadsystem

            End If

            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If

            Me.TextBox1.Text = OpenFileDialog1.FileName

            'Dateiname übernehmen
            filename = OpenFileDialog1.FileName

            'ToJ-Datei laden und öffnen
            stream = New System.IO.FileStream(filename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ' The file is read strictly in this order: an Int32 row count, one byte for
            ' SystemZahl, three bytes per row, nine further bytes, and finally a length-prefixed
            ' string holding the description.
            reader = New System.IO.BinaryReader(stream)

            'Anzahl Tippreihen lesen
            AnzahlReihen = reader.ReadInt32

            'Iserver übernehmen ( nach laden kopieren )
            AnzahlReihen2 = AnzahlReihen

            'Systemzahl einlesen
            SystemZahl = reader.ReadByte

            'Tipps einlesen
            Dim DimensionEinstellung3 As Integer = 1600000
            ' ReDim discards whatever the arrays held before. Rows run from 1 to AnzahlReihen and
            ' columns from 1 to 15, with index 0 left unused. A count above 1600000 raises an
            ' index exception, which the Catch below reports.
            ReDim Tippreihen(DimensionEinstellung3, 15)
            ReDim Tippreihen2(DimensionEinstellung3, 15)
            ' A count of zero or less skips the loop, so no rows are filled.
            For i = 1 To AnzahlReihen

                'Variante 5-stellig
                j = reader.ReadByte
                ' Each row is stored as three bytes, and each byte is used as an index into Vs.
                k = reader.ReadByte
                t = reader.ReadByte

                text = Vs(j)
                zeile = Vs(k)
                Dim aaa As String = Vs(t)

                'Variante 5-stellig
                Tippreihen(i, 1) = CByte(CInt(Vs(j).Substring(0, 1)))
                Tippreihen(i, 2) = CByte(CInt(Vs(j).Substring(1, 1)))
                Tippreihen(i, 3) = CByte(CInt(Vs(j).Substring(2, 1)))
                Tippreihen(i, 4) = CByte(CInt(Vs(j).Substring(3, 1)))
                Tippreihen(i, 5) = CByte(CInt(Vs(j).Substring(4, 1)))

                Tippreihen(i, 6) = CByte(CInt(Vs(k).Substring(0, 1)))
                Tippreihen(i, 7) = CByte(CInt(Vs(k).Substring(1, 1)))
                Tippreihen(i, 8) = CByte(CInt(Vs(k).Substring(2, 1)))
                Tippreihen(i, 9) = CByte(CInt(Vs(k).Substring(3, 1)))
                Tippreihen(i, 10) = CByte(CInt(Vs(k).Substring(4, 1)))

                Tippreihen(i, 11) = CByte(CInt(Vs(t).Substring(0, 1)))
                Tippreihen(i, 12) = CByte(CInt(Vs(t).Substring(1, 1)))
                Tippreihen(i, 13) = CByte(CInt(Vs(t).Substring(2, 1)))
                Tippreihen(i, 14) = CByte(CInt(Vs(t).Substring(3, 1)))
                Tippreihen(i, 15) = CByte(CInt(Vs(t).Substring(4, 1)))

                'Duplikat zum iServer speichern

                Tippreihen2(i, 1) = CByte(CInt(Vs(j).Substring(0, 1)))
                Tippreihen2(i, 2) = CByte(CInt(Vs(j).Substring(1, 1)))
                Tippreihen2(i, 3) = CByte(CInt(Vs(j).Substring(2, 1)))
                Tippreihen2(i, 4) = CByte(CInt(Vs(j).Substring(3, 1)))
                Tippreihen2(i, 5) = CByte(CInt(Vs(j).Substring(4, 1)))

                Tippreihen2(i, 6) = CByte(CInt(Vs(k).Substring(0, 1)))
                Tippreihen2(i, 7) = CByte(CInt(Vs(k).Substring(1, 1)))
                Tippreihen2(i, 8) = CByte(CInt(Vs(k).Substring(2, 1)))
                Tippreihen2(i, 9) = CByte(CInt(Vs(k).Substring(3, 1)))
                Tippreihen2(i, 10) = CByte(CInt(Vs(k).Substring(4, 1)))

                Tippreihen2(i, 11) = CByte(CInt(Vs(t).Substring(0, 1)))
                Tippreihen2(i, 12) = CByte(CInt(Vs(t).Substring(1, 1)))
                Tippreihen2(i, 13) = CByte(CInt(Vs(t).Substring(2, 1)))
                Tippreihen2(i, 14) = CByte(CInt(Vs(t).Substring(3, 1)))
                Tippreihen2(i, 15) = CByte(CInt(Vs(t).Substring(4, 1)))

            Next i

            'Weitere Einstellungen überlesen
            reader.ReadByte()
            ' These nine byte reads must stay, so that ReadString starts exactly at the
            ' description's length prefix.
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()


            'Beschreibung einlesen
            Tippsystem_Text = reader.ReadString

            'Beschreibung anzeigen
            Me.TextBox2.Text = Tippsystem_Text

            'Datei und Stream schliessen
            stream.Close()

            'Tippreihen anzeigen

            For i = 1 To AnzahlReihen

                ' Only the first Boxgrenze rows are listed, although the arrays still hold every
                ' row that was read.
                If Boxgrenze < i Then
                    Exit For
                End If

                Dim tiptext As String

                tiptext = ""

                ' Only the first SystemZahl columns are shown. For example, SystemZahl 10 shows
                ' columns 1 to 10, and a value above 15 would run past the array and end in the
                ' Catch.
                For j = 1 To SystemZahl

                    tiptext = tiptext & Tippreihen(i, j).ToString & " "

                Next j

                ' A listed row looks like "Nr.: 3 - 1 0 2 0 3 ", with a space after each number.
                ListBox1.Items.Add("Nr.: " & i.ToString & " - " & tiptext)

            Next i

            Me.TextBox3.Text = "Anzahl Reihen : " & AnzahlReihen.ToString

            ' This line is reached only when reading and listing both succeed.
            speichernvon = "laden"

        Catch ex As Exception
            ' The stream may still be open if the failure happened while reading, so it is closed
            ' here before the message is shown.
            If stream IsNot Nothing Then stream.Close()
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Reached after the Try block finishes, whether it succeeded or the Catch handled an
        ' error.
        Cursor.Current = Cursors.Default

    End Sub

End Class
