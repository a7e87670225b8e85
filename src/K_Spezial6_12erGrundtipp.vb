' Lists the base rows held in Tippreihen, expands each into 26 variants by changing one of its
' first 13 positions at a time, scores those variants against a 13-digit winning row, and can
' write them to a binary file. The load and refresh handlers only display Tippreihen.
' Button1_Click fills Tippreihen2 and AnzahlReihen2, which Button2_Click then reads, so the
' expansion has to run before a save has rows to write. The winning row in TextBox216 can also be
' kept in isolated storage.
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Reflection


Public Class K_Spezial6_12erGrundtipp


    ''' <summary>
    ''' Rebuilds ListBox1 from the base rows, one entry per row with its SystemZahl digits separated
    ''' by spaces; the form load handler runs the same listing.
    ''' </summary>
    Private Sub aktualisiere_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        Dim y As Integer
        Dim s As String
        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor


        For i = 1 To AnzahlReihen
            s = ""
            For y = 1 To SystemZahl
                s = s & Tippreihen(i, y).ToString & " "
            Next y
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & s)
        Next i
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Gets the folder of the running assembly's first module by cutting the module's file name off
    ''' the end of its full path, so the result keeps the trailing separator; the save dialog opens
    ''' in that folder.
    ''' </summary>
    Shared Function GetPath() As String
        Dim module1 As [Module] = System.Reflection.Assembly.GetExecutingAssembly().GetModules()(0)
        Dim Datei As String
        Dim Länge As Integer = module1.Name.Length
        Datei = module1.FullyQualifiedName
        Datei = Datei.Remove(Datei.Length - Länge, Länge)
        Return Datei
    End Function

    ''' <summary>
    ''' Keeps the winning row typed in TextBox216 in the user's isolated storage for this assembly.
    ''' FileMode.Create replaces any earlier file, and BinaryWriter stores the string with a length
    ''' prefix. Any failure is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub Einstellungen_abspeichern_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Einstellungen_abspeichern.Click
        Try
            Dim myStore As IsolatedStorageFile
            myStore = IsolatedStorageFile.GetUserStoreForAssembly()

            Dim myStream As New IsolatedStorageFileStream("12erGrundtipp.dat", FileMode.Create, myStore)
            Dim writer As New BinaryWriter(myStream)


            writer.Write(TextBox216.Text) ' 1


            ' Closing the BinaryWriter also closes the isolated storage stream under it.
            writer.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the expanded rows from Tippreihen2 to a chosen file in this order: the row count,
    ''' SystemZahl, three bytes per row, nine trailing bytes and finally the system text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Dim Tippreihe1, Tippreihe2, Tippreihe3 As String
        Dim j, Ziffer1, Ziffer2, Ziffer3 As Byte
        Dim i As Integer
        Dim SaveFileDialog As New Windows.Forms.SaveFileDialog

        SaveFileDialog.InitialDirectory = GetPath()



        SaveFileDialog.RestoreDirectory = False

        SaveFileDialog.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"

        If SaveFileDialog.ShowDialog And Windows.Forms.DialogResult.OK Then


            Cursor.Current = Cursors.WaitCursor

            Dim fs As FileStream = New FileStream(SaveFileDialog.FileName, FileMode.Create, FileAccess.ReadWrite)

            Dim writer As New BinaryWriter(fs)


            writer.Write(AnzahlReihen2)      ' 1
            writer.Write(SystemZahl)         ' 2

            For i = 1 To AnzahlReihen2


                ' The & operator turns the numbers into text, so each group of five positions
                ' becomes a string of five digit characters that can be compared with the entries
                ' of Vs.
                Tippreihe1 = Tippreihen2(i, 1) & Tippreihen2(i, 2) & Tippreihen2(i, 3) & Tippreihen2(i, 4) & Tippreihen2(i, 5)
                Tippreihe2 = Tippreihen2(i, 6) & Tippreihen2(i, 7) & Tippreihen2(i, 8) & Tippreihen2(i, 9) & Tippreihen2(i, 10)
                Tippreihe3 = Tippreihen2(i, 11) & Tippreihen2(i, 12) & Tippreihen2(i, 13) & Tippreihen2(i, 14) & Tippreihen2(i, 15)
                ' Each group is looked up in Vs(1..243), and the index of the matching entry is
                ' written as one byte. If a group matches no entry, its Ziffer variable keeps the
                ' value it had from the previous row, or 0 for the first row.
                For j = 1 To 243
                    If Tippreihe1 = Vs(j) Then Ziffer1 = j
                    If Tippreihe2 = Vs(j) Then Ziffer2 = j
                    If Tippreihe3 = Vs(j) Then Ziffer3 = j
                Next
                writer.Write(Ziffer1)    ' 3
                writer.Write(Ziffer2)    ' 4
                writer.Write(Ziffer3)    ' 5

            Next i

            ' Nine more bytes follow the rows, each holding the last Ziffer1 value.
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)
            writer.Write(Ziffer1)

            ' BinaryWriter.Write(String) rejects Nothing, so an unset system text is stored as an
            ' empty string.
            If Tippsystem_Text = Nothing Then Tippsystem_Text = ""
            writer.Write(Tippsystem_Text)


            writer.Close()

            fs.Close()

        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Expands each base row into 26 neighbouring rows and counts, for each of them, how many of
    ''' the 13 positions match the winning row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Tippreihe As String
        Dim i, j As Integer
        Dim anzahl As Integer
        Dim Richtige As Integer
        ' Index 0 is unused. Z holds the winning digits at 1..13, and Z2 counts rows by their
        ' number of hits, up to 13.
        Dim Z() As Integer = New Integer(13) {}
        Dim Z2() As Integer = New Integer(13) {}
        Cursor.Current = Cursors.WaitCursor

        ListBox2.Items.Clear()

        anzahl = 0
        Try
            ' A short or non-numeric winning row stops parsing with a message and ends the check.
            Z(1) = CInt(TextBox216.Text.Substring(0, 1))
            Z(2) = CInt(TextBox216.Text.Substring(1, 1))
            Z(3) = CInt(TextBox216.Text.Substring(2, 1))
            Z(4) = CInt(TextBox216.Text.Substring(3, 1))
            Z(5) = CInt(TextBox216.Text.Substring(4, 1))

            Z(6) = CInt(TextBox216.Text.Substring(5, 1))
            Z(7) = CInt(TextBox216.Text.Substring(6, 1))
            Z(8) = CInt(TextBox216.Text.Substring(7, 1))
            Z(9) = CInt(TextBox216.Text.Substring(8, 1))
            Z(10) = CInt(TextBox216.Text.Substring(9, 1))

            Z(11) = CInt(TextBox216.Text.Substring(10, 1))
            Z(12) = CInt(TextBox216.Text.Substring(11, 1))
            Z(13) = CInt(TextBox216.Text.Substring(12, 1))
        Catch Ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show("Die Gewinnreihe muss aus 13 Ziffern bestehen.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        anzahl = 0
        ' For every position j, two fresh copies of base row i are written at anzahl-1 and anzahl,
        ' and position j in them is set to the two values other than the base value: 1 gives 0 and
        ' 2, 0 gives 1 and 2, 2 gives 1 and 0. Thirteen positions with two copies each gives 26
        ' rows per base row, so anzahl ends at 26 × AnzahlReihen. A value other than 0, 1 or 2
        ' leaves both copies equal to the base row.
        For i = 1 To AnzahlReihen

            For j = 1 To 13
                anzahl = anzahl + 1
                Tippreihen2(anzahl, 1) = Tippreihen(i, 1)
                Tippreihen2(anzahl, 2) = Tippreihen(i, 2)
                Tippreihen2(anzahl, 3) = Tippreihen(i, 3)
                Tippreihen2(anzahl, 4) = Tippreihen(i, 4)
                Tippreihen2(anzahl, 5) = Tippreihen(i, 5)


                Tippreihen2(anzahl, 6) = Tippreihen(i, 6)
                Tippreihen2(anzahl, 7) = Tippreihen(i, 7)
                Tippreihen2(anzahl, 8) = Tippreihen(i, 8)
                Tippreihen2(anzahl, 9) = Tippreihen(i, 9)
                Tippreihen2(anzahl, 10) = Tippreihen(i, 10)

                Tippreihen2(anzahl, 11) = Tippreihen(i, 11)
                Tippreihen2(anzahl, 12) = Tippreihen(i, 12)
                Tippreihen2(anzahl, 13) = Tippreihen(i, 13)
                Tippreihen2(anzahl, 14) = Tippreihen(i, 14)
                Tippreihen2(anzahl, 15) = Tippreihen(i, 15)
                anzahl = anzahl + 1
                Tippreihen2(anzahl, 1) = Tippreihen(i, 1)
                Tippreihen2(anzahl, 2) = Tippreihen(i, 2)
                Tippreihen2(anzahl, 3) = Tippreihen(i, 3)
                Tippreihen2(anzahl, 4) = Tippreihen(i, 4)
                Tippreihen2(anzahl, 5) = Tippreihen(i, 5)


                Tippreihen2(anzahl, 6) = Tippreihen(i, 6)
                Tippreihen2(anzahl, 7) = Tippreihen(i, 7)
                Tippreihen2(anzahl, 8) = Tippreihen(i, 8)
                Tippreihen2(anzahl, 9) = Tippreihen(i, 9)
                Tippreihen2(anzahl, 10) = Tippreihen(i, 10)

                Tippreihen2(anzahl, 11) = Tippreihen(i, 11)
                Tippreihen2(anzahl, 12) = Tippreihen(i, 12)
                Tippreihen2(anzahl, 13) = Tippreihen(i, 13)
                Tippreihen2(anzahl, 14) = Tippreihen(i, 14)
                Tippreihen2(anzahl, 15) = Tippreihen(i, 15)


                If Tippreihen(i, j) = 1 Then
                    Tippreihen2(anzahl - 1, j) = 0
                    Tippreihen2(anzahl - 0, j) = 2
                End If
                If Tippreihen(i, j) = 0 Then
                    Tippreihen2(anzahl - 1, j) = 1
                    Tippreihen2(anzahl - 0, j) = 2
                End If
                If Tippreihen(i, j) = 2 Then
                    Tippreihen2(anzahl - 1, j) = 1
                    Tippreihen2(anzahl - 0, j) = 0
                End If
            Next j


        Next


        ' Example: if the winning row equals a base row, each of its 26 variants differs in
        ' exactly one position, so all 26 score 12 hits and Z2(12) rises by 26.
        For i = 1 To anzahl
            Tippreihe = ""
            For j = 1 To 13
                Tippreihe = Tippreihe & Tippreihen2(i, j).ToString & " "
            Next j
            ListBox2.Items.Add(i.ToString & ": " & Tippreihe)
            Richtige = 0
            For j = 1 To 13
                If Tippreihen2(i, j) = Z(j) Then Richtige = Richtige + 1
            Next j

            ' Only rows with 8 to 13 hits are tallied, and of those only the counts for 10 to 13
            ' hits are shown below.
            If Richtige > 7 Then
                Z2(Richtige) += 1
            End If
        Next


        TextBox16.Text = Z2(13).ToString
        TextBox17.Text = Z2(12).ToString
        TextBox18.Text = Z2(11).ToString
        TextBox19.Text = Z2(10).ToString

        ' AnzahlReihen2 sets how many rows the save handler writes.
        AnzahlReihen2 = anzahl


        TBAnzahlReihen2.Text = "Anzahl Reihen : " & AnzahlReihen2.ToString
        Cursor.Current = Cursors.Default

        ' Without flag 5 or the overall registration, the rows are still listed and scored, but
        ' TextBox353 is shown and AnzahlReihen2 is reset to 0, so a later save writes no rows.
        If registriert_CB(5) = False Then
            MessageBox.Show("Diese Funktion ist in dieser Version, nur zu Testzwecken. Wenn Ihnen diese Funktion gefällt können Sie diese gerne dazubuchen.", "Information", MessageBoxButtons.OK)
            TextBox353.Visible = True
            AnzahlReihen2 = 0
        Else
            If registriert = False Then
                MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
                TextBox353.Visible = True
                AnzahlReihen2 = 0
            Else
            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs the same listing as the refresh button, so ListBox1 shows the current base rows as soon
    ''' as the form opens.
    ''' </summary>
    Private Sub K_Spezial6_12erGrundtipp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim y As Integer
        Dim s As String
        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor

        For i = 1 To AnzahlReihen
            s = ""
            For y = 1 To SystemZahl
                s = s & Tippreihen(i, y).ToString & " "
            Next y
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & s)
        Next i
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        Cursor.Current = Cursors.Default
    End Sub
End Class
