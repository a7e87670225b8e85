' Loads a binary file chosen in an open-file dialog into the shared row arrays. The file holds an
' Int32 row count, one byte stored in SystemZahl, three bytes per row, nine skipped bytes and a
' length-prefixed string. Each row byte goes to Vs, and the first five characters of its result
' become five single-digit columns. Any read or parse error lands in the catch and is shown as a
' message box.
Imports System.IO
Imports System.Windows.Forms

Public Class laden2
    Public Shared Sub laden2a()

        Dim fd As New OpenFileDialog

        fd.InitialDirectory = GetPath() & "\Systeme"
        fd.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"

        Dim I As Int32, a1 As Integer, a2 As Integer, a3 As Integer, c1 As String, c2 As String, c3 As String
        Try
            If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor

                If fd.FileName = "" Then Exit Sub
                Using fs As New FileStream(fd.FileName, FileMode.Open, FileAccess.Read)
                    Dim br As New BinaryReader(fs)
                    ' The count sets both AnzahlReihen and AnzahlReihen2, so both arrays hold the
                    ' same number of filled rows.
                    AnzahlReihen = br.ReadInt32()
                    AnzahlReihen2 = AnzahlReihen
                    SystemZahl = br.ReadByte()

                    ' ReDim drops earlier contents. Rows and columns are used from index 1. A
                    ' count above 1600000 overruns the bounds and ends in the catch with the
                    ' arrays partly filled.
                    ReDim Tippreihen(1600000, 15)
                    ReDim Tippreihen2(1600000, 15)

                    ' A count of zero or less skips the loop, and the trailer is read straight
                    ' after the header.
                    For I = 1 To AnzahlReihen
                        a1 = br.ReadByte()
                        a2 = br.ReadByte()
                        a3 = br.ReadByte()
                        c1 = Vs(a1)
                        c2 = Vs(a2)
                        c3 = Vs(a3)
                        ' Each character must be a digit, or CInt throws. For example, "10201"
                        ' fills columns 1 to 5 with 1, 0, 2, 0, 1.
                        Tippreihen(I, 1) = CInt(Vs(a1).Substring(0, 1))
                        Tippreihen(I, 2) = CInt(Vs(a1).Substring(1, 1))
                        Tippreihen(I, 3) = CInt(Vs(a1).Substring(2, 1))
                        Tippreihen(I, 4) = CInt(Vs(a1).Substring(3, 1))
                        Tippreihen(I, 5) = CInt(Vs(a1).Substring(4, 1))
                        Tippreihen(I, 6) = CInt(Vs(a2).Substring(0, 1))
                        Tippreihen(I, 7) = CInt(Vs(a2).Substring(1, 1))
                        Tippreihen(I, 8) = CInt(Vs(a2).Substring(2, 1))
                        Tippreihen(I, 9) = CInt(Vs(a2).Substring(3, 1))
                        Tippreihen(I, 10) = CInt(Vs(a2).Substring(4, 1))
                        Tippreihen(I, 11) = CInt(Vs(a3).Substring(0, 1))
                        Tippreihen(I, 12) = CInt(Vs(a3).Substring(1, 1))
                        Tippreihen(I, 13) = CInt(Vs(a3).Substring(2, 1))
                        Tippreihen(I, 14) = CInt(Vs(a3).Substring(3, 1))
                        Tippreihen(I, 15) = CInt(Vs(a3).Substring(4, 1))

                        ' Tippreihen2 receives the same values, giving a second parallel copy of
                        ' each row.
                        Tippreihen2(I, 1) = CInt(Vs(a1).Substring(0, 1))
                        Tippreihen2(I, 2) = CInt(Vs(a1).Substring(1, 1))
                        Tippreihen2(I, 3) = CInt(Vs(a1).Substring(2, 1))
                        Tippreihen2(I, 4) = CInt(Vs(a1).Substring(3, 1))
                        Tippreihen2(I, 5) = CInt(Vs(a1).Substring(4, 1))
                        Tippreihen2(I, 6) = CInt(Vs(a2).Substring(0, 1))
                        Tippreihen2(I, 7) = CInt(Vs(a2).Substring(1, 1))
                        Tippreihen2(I, 8) = CInt(Vs(a2).Substring(2, 1))
                        Tippreihen2(I, 9) = CInt(Vs(a2).Substring(3, 1))
                        Tippreihen2(I, 10) = CInt(Vs(a2).Substring(4, 1))
                        Tippreihen2(I, 11) = CInt(Vs(a3).Substring(0, 1))
                        Tippreihen2(I, 12) = CInt(Vs(a3).Substring(1, 1))
                        Tippreihen2(I, 13) = CInt(Vs(a3).Substring(2, 1))
                        Tippreihen2(I, 14) = CInt(Vs(a3).Substring(3, 1))
                        Tippreihen2(I, 15) = CInt(Vs(a3).Substring(4, 1))

                    Next


                    ' These nine bytes are read only to move past them to the string.
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()
                    br.ReadByte()

                    ' BinaryReader.ReadString expects a 7-bit encoded length prefix, read as UTF-8
                    ' by default.
                    Tippsystem_Text = br.ReadString()
                    fs.Close()
                End Using
            End If

            ' This runs even when the dialog is cancelled, because it sits outside the If.
            speichernvon = "laden"
        Catch ex As Exception
            ' A truncated file raises EndOfStreamException here, after the rows read so far have
            ' already been stored.
            System.Windows.Forms.MessageBox.Show(ex.Message, "Fehler beim laden", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
        Cursor.Current = Cursors.Default
    End Sub
End Class
