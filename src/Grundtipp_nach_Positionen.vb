''' <summary>
''' Filters primary rows by comparing them column by column with a second set of comparison rows.
''' Load and aktualisiere copy the shared Tippreihen rows into Tippreihen1, and Button7 copies them
''' into Tippreihen3; each copy keeps its own count. Both filter buttons then read five-column index
''' sets into BED from a position file. For each pair of rows they count how many of those five
''' columns hold equal values, and they keep a primary row in Tippreihen2 and ListBox2 when that
''' count lies between NumericUpDown1 and NumericUpDown2. AnzahlReihen3 is 0 until Button7 runs, so
''' the comparison rows must be loaded first.
''' </summary>
Public Class Grundtipp_nach_Positionen
    ''' <summary>
    ''' Working copy of the primary rows, indexed from 1 for both row and column; column 0 is never
    ''' written here, so it keeps its zero default.
    ''' </summary>
    Dim Tippreihen1(5000000, 15) As Byte
    ''' <summary>
    ''' Comparison rows, filled only by Button7_Click; the upper bound of 100000 also caps
    ''' AnzahlReihen3.
    ''' </summary>
    Dim Tippreihen3(100000, 15) As Byte
    ''' <summary>
    ''' Number of valid rows in Tippreihen1; both filters loop from 1 to this value.
    ''' </summary>
    Dim AnzahlReihen1 As Integer
    ''' <summary>
    ''' Number of valid rows in Tippreihen3; it is 0 until Button7_Click runs.
    ''' </summary>
    Dim AnzahlReihen3 As Integer

    ''' <summary>
    ''' Reloads the primary rows from the shared Tippreihen source, so a filter started afterwards
    ''' sees its current content.
    ''' </summary>
    Private Sub aktualisiere_Click(sender As Object, e As EventArgs) Handles aktualisiere.Click
        ' ##########            aktualisiere  des Programmes     ############################# 

        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor   ' Cursor auf Sanduhr setzen

        ' lesen der Tippreihen
        For Nr As Integer = 1 To AnzahlReihen
            ' Every row reaches Tippreihen1, matching AnzahlReihen1; only the first Boxgrenze
            ' rows are listed.
            Dim x As String = ""
            For i As Integer = 1 To SystemZahl
                x = x & Tippreihen(Nr, i).ToString & " "
                Tippreihen1(Nr, i) = Tippreihen(Nr, i)
            Next
            ' ausgabe der Tippreihen
            If Nr <= Boxgrenze Then ListBox1.Items.Add("Nr.: " & Nr.ToString & " - " & x)
        Next
        ' anzeige der Anzahl der erstellten Reihen.
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        ' Set after the copy because both filter buttons loop over exactly this many rows of
        ' Tippreihen1.
        AnzahlReihen1 = AnzahlReihen

        Cursor.Current = Cursors.Default ' Cursor wieder normal setzen
    End Sub

    ''' <summary>
    ''' Does the same copy as aktualisiere_Click and then restores the last match-count range.
    ''' </summary>
    Private Sub Grundtipp_nach_Positionen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ##########            Load  des Formulars     ############################# 

        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor   ' Cursor auf Sanduhr setzen

        ' lesen der Tippreihen
        For Nr As Integer = 1 To AnzahlReihen
            Dim x As String = ""
            For i As Integer = 1 To SystemZahl
                x = x & Tippreihen(Nr, i).ToString & " "
                Tippreihen1(Nr, i) = Tippreihen(Nr, i)
            Next
            ' ausgabe der Tippreihen
            If Nr <= Boxgrenze Then ListBox1.Items.Add("Nr.: " & Nr.ToString & " - " & x)
        Next
        ' anzeige der Anzahl der erstellten Reihen.
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        AnzahlReihen1 = AnzahlReihen

        ' lesen der letzten Werte der Numericupdown
        Dim pfad As String = OrtEigeneDateien & "Daten\Grundtip_nach_Positionen.txt"
        ' The file holds two lines, the lower bound and then the upper bound; if the file is
        ' missing, the designer defaults stay, and a line that is not a number makes CInt throw.
        If System.IO.File.Exists(pfad) Then
            Dim fs As New System.IO.FileStream(pfad, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim srRead As New System.IO.StreamReader(fs)
            NumericUpDown1.Value = CInt(srRead.ReadLine)
            NumericUpDown2.Value = CInt(srRead.ReadLine)
            srRead.Close()
            fs.Close()
        End If
        Cursor.Current = Cursors.Default ' Cursor wieder normal setzen
    End Sub

    ''' <summary>
    ''' Copies the comparison rows from the same shared source into Tippreihen3 and lists them in
    ''' ListBox3.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' ladet die zu vergleichenden Reihen 
        ' ##########            aktualisiere  des Programmes     ############################# 
        ListBox3.Items.Clear()
        Cursor.Current = Cursors.WaitCursor   ' Cursor auf Sanduhr setzen

        ' lesen der Tippreihen
        AnzahlReihen3 = Math.Min(AnzahlReihen, Tippreihen3.GetUpperBound(0))
        ' The count is capped at the array's upper bound: with 250000 source rows, only rows 1 to
        ' 100000 are copied and the label shows 100000.
        For Nr As Integer = 1 To AnzahlReihen3
            Dim x As String = ""
            For i As Integer = 1 To SystemZahl
                x = x & Tippreihen(Nr, i).ToString & " "
                Tippreihen3(Nr, i) = Tippreihen(Nr, i)
            Next
            ' ausgabe der Tippreihen
            If Nr <= Boxgrenze Then ListBox3.Items.Add("Nr.: " & Nr.ToString & " - " & x)
        Next
        ' anzeige der Anzahl der erstellten Reihen.
        TBAnzahlReihen3.Text = "Anzahl Reihen : " & AnzahlReihen3.ToString

        Cursor.Current = Cursors.Default ' Cursor wieder normal setzen

    End Sub

    ''' <summary>
    ''' Pairs each primary row with a single comparison row that cycles from one primary row to the
    ''' next.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Diese Funktion soll Reihen filtern bei X von Y.

        Cursor.Current = Cursors.WaitCursor   ' Cursor auf Sanduhr setzen
        Dim z, Reihen_anzahl, bedingung As Integer
        Dim Text1, x1 As String
        ' Each BED row is one position set; columns 1 to 5 hold column indexes into the rows, and
        ' row 0 and column 0 are never used.
        Dim BED(1300, 5) As Byte

        ' einlesen der 5er Reihen bei "Reihe X mit Reihe X"

        Try
            Dim sr0 As IO.StreamReader = IO.File.OpenText(GetPath() & "\AnwenderDaten\Grundtipp_5erPositionen.txt")
            x1 = sr0.ReadToEnd
            sr0.Close()
            ' Lines are split on LF only. An empty piece, for example after a trailing newline,
            ' is skipped. Any other failure shows a warning and the filter does not run.
            Dim split_text() = x1.Split(vbLf)       'teilt nach dem delimiter 
            Dim linie As String() = New String(4) {}
            For y = 0 To split_text.Length - 1            'durchlauf der Excel-Zeilen.
                If split_text(y).Trim() = "" Then Continue For
                linie = Split(split_text(y), " ")
                For x0 = 0 To 4                             'durchlauf der Excel-Spalten.
                    ' The BED row is the physical line number plus one, so a skipped blank line
                    ' still uses up a row number and leaves that BED row at zero; a line with
                    ' fewer than five fields, a value outside 0 to 255, or more than 1301 lines
                    ' raises an error that is caught below.
                    BED(y + 1, x0 + 1) = CByte(linie(x0))
                Next
            Next
        Catch ex As Exception
            MessageBox.Show("Leider kam es zu einem Fehler beim Einlesen der 5er Reihen.  ", "Fehler beim importieren", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Cursor.Current = Cursors.Default ' Cursor wieder normal setzen
            Exit Sub
        End Try

        ListBox2.Items.Clear()
        'übertrage die gefilterten reihen in dieses Array
        Reihen_anzahl = 0
        Try
            bedingung = 0
            ' bedingung selects both the position set and the comparison row; over the primary
            ' rows it runs 1, 2, 3 …, starting again at 1 after 1287 and after AnzahlReihen3, so 3
            ' comparison rows give 1, 2, 3, 1, 2, 3 …, and 0 comparison rows keep it at 1.
            For Reihe1 = 1 To AnzahlReihen1
                If bedingung = 1287 Then bedingung = 0
                bedingung = bedingung + 1
                If bedingung > AnzahlReihen3 Then bedingung = 1
                z = 0
                For Position = 1 To 5
                    ' The BED values index columns of both row sets, and a value above 15 throws,
                    ' which the Catch below reports; with set 1 2 3 4 5, primary 3 7 9 12 20 and
                    ' comparison 3 8 9 12 21, z comes to 3.
                    If Tippreihen1(Reihe1, BED(bedingung, Position)) = Tippreihen3(bedingung, BED(bedingung, Position)) Then z = z + 1
                Next
                ' A row is kept only if lower ≤ z ≤ upper; with bounds 2 and 4, the z of 3 above
                ' is kept.
                If z < NumericUpDown1.Value Or z > NumericUpDown2.Value Then
                    Continue For
                End If
                ' z is cleared here, so the block below runs for every row that passed the range
                ' check.
                z = 0

                If z = 0 Then
                    Reihen_anzahl = Reihen_anzahl + 1
                    ' All 15 columns are stored at the next free slot of Tippreihen2, which is
                    ' numbered from 1.
                    Tippreihen2(Reihen_anzahl, 1) = Tippreihen1(Reihe1, 1)
                    Tippreihen2(Reihen_anzahl, 2) = Tippreihen1(Reihe1, 2)
                    Tippreihen2(Reihen_anzahl, 3) = Tippreihen1(Reihe1, 3)
                    Tippreihen2(Reihen_anzahl, 4) = Tippreihen1(Reihe1, 4)
                    Tippreihen2(Reihen_anzahl, 5) = Tippreihen1(Reihe1, 5)
                    Tippreihen2(Reihen_anzahl, 6) = Tippreihen1(Reihe1, 6)
                    Tippreihen2(Reihen_anzahl, 7) = Tippreihen1(Reihe1, 7)
                    Tippreihen2(Reihen_anzahl, 8) = Tippreihen1(Reihe1, 8)
                    Tippreihen2(Reihen_anzahl, 9) = Tippreihen1(Reihe1, 9)
                    Tippreihen2(Reihen_anzahl, 10) = Tippreihen1(Reihe1, 10)
                    Tippreihen2(Reihen_anzahl, 11) = Tippreihen1(Reihe1, 11)
                    Tippreihen2(Reihen_anzahl, 12) = Tippreihen1(Reihe1, 12)
                    Tippreihen2(Reihen_anzahl, 13) = Tippreihen1(Reihe1, 13)
                    Tippreihen2(Reihen_anzahl, 14) = Tippreihen1(Reihe1, 14)
                    Tippreihen2(Reihen_anzahl, 15) = Tippreihen1(Reihe1, 15)
                    ' ausgabe der gefilterten reihen.
                    If Reihen_anzahl <= Boxgrenze Then
                        Text1 = ""
                        ' Only the first 13 columns are shown, although 15 are stored.
                        For No2 = 1 To 13
                            Text1 = Text1 & Tippreihen2(Reihen_anzahl, No2).ToString & " "
                        Next
                        ListBox2.Items.Add(Text1)
                    End If
                End If
            Next Reihe1
            ' This becomes the count of valid rows in Tippreihen2.
            AnzahlReihen2 = Reihen_anzahl
            TBAnzahlReihen2.Text = AnzahlReihen2.ToString
            Cursor.Current = Cursors.Default ' Cursor wieder normal setzen
        Catch ex As Exception
            MessageBox.Show("Leider kam ein Fehler :  " & " " & ex.Message, "Fehler beim importieren", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


        ' The registration checks run only after filtering, so ListBox2 and the count label stay
        ' filled, but AnzahlReihen2 is reset to 0 and the stored result counts as empty.
        If registriert_CB(5) = False Then
            MessageBox.Show("Diese Funktion ist in dieser Version, nur zu Testzwecken. Wenn Ihnen diese Funktion gefällt können Sie diese gerne dazubuchen.", "Information", MessageBoxButtons.OK)
            TextBox353.Visible = True
            AnzahlReihen2 = 0
            Exit Sub
        End If
        If Not registriert Then
            MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
            TextBox353.Visible = True
            AnzahlReihen2 = 0
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Stricter variant of Button2_Click: a primary row is kept only when its match count against
    ''' every comparison row lies in the range.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Diese Funktion soll Reihen filtern bei X von Y.

        Cursor.Current = Cursors.WaitCursor   ' Cursor auf Sanduhr setzen
        Dim z, Reihen_anzahl, bedingung As Integer
        Dim Text1, x1 As String
        Dim BED(1300, 5) As Byte

        ' einlesen der 5er Reihen bei "Reihe X mit Reihe X"

        Try
            Dim sr0 As IO.StreamReader = IO.File.OpenText(GetPath() & "\AnwenderDaten\Grundtipp_5erPositionen.txt")
            x1 = sr0.ReadToEnd
            sr0.Close()
            Dim split_text() = x1.Split(vbLf)       'teilt nach dem delimiter 
            Dim linie As String() = New String(4) {}
            For y = 0 To split_text.Length - 1            'durchlauf der Excel-Zeilen.
                If split_text(y).Trim() = "" Then Continue For
                linie = Split(split_text(y), " ")
                For x0 = 0 To 4                             'durchlauf der Excel-Spalten.
                    BED(y + 1, x0 + 1) = CByte(linie(x0))
                Next
            Next
        Catch ex As Exception
            MessageBox.Show("Leider kam es zu einem Fehler beim Einlesen der 5er Reihen.  ", "Fehler beim importieren", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Cursor.Current = Cursors.Default ' Cursor wieder normal setzen
            Exit Sub
        End Try

        ListBox2.Items.Clear()
        'übertrage die gefilterten reihen in dieses Array
        Reihen_anzahl = 0
        Try
            For Reihe1 = 1 To AnzahlReihen1
                ' bedingung starts again for each primary row, so comparison row k is always
                ' checked with position set ((k − 1) mod 1287) + 1; for example, row 1288 uses set
                ' 1.
                bedingung = 0
                For Reihe3 = 1 To AnzahlReihen3
                    If bedingung = 1287 Then bedingung = 0
                    bedingung = bedingung + 1
                    z = 0
                    For Position = 1 To 5
                        If Tippreihen1(Reihe1, BED(bedingung, Position)) = Tippreihen3(Reihe3, BED(bedingung, Position)) Then z = z + 1
                    Next
                    If z < NumericUpDown1.Value Or z > NumericUpDown2.Value Then
                        ' One comparison row outside the range is enough to skip the remaining
                        ' comparisons and drop the primary row.
                        GoTo weiter
                    End If
                    z = 0
                Next
                ' z is cleared after every passing comparison, so z = 0 here means all comparisons
                ' passed; with AnzahlReihen3 = 0 the inner loop never runs and every primary row
                ' is kept.
                If z = 0 Then
                    Reihen_anzahl = Reihen_anzahl + 1
                    Tippreihen2(Reihen_anzahl, 1) = Tippreihen1(Reihe1, 1)
                    Tippreihen2(Reihen_anzahl, 2) = Tippreihen1(Reihe1, 2)
                    Tippreihen2(Reihen_anzahl, 3) = Tippreihen1(Reihe1, 3)
                    Tippreihen2(Reihen_anzahl, 4) = Tippreihen1(Reihe1, 4)
                    Tippreihen2(Reihen_anzahl, 5) = Tippreihen1(Reihe1, 5)
                    Tippreihen2(Reihen_anzahl, 6) = Tippreihen1(Reihe1, 6)
                    Tippreihen2(Reihen_anzahl, 7) = Tippreihen1(Reihe1, 7)
                    Tippreihen2(Reihen_anzahl, 8) = Tippreihen1(Reihe1, 8)
                    Tippreihen2(Reihen_anzahl, 9) = Tippreihen1(Reihe1, 9)
                    Tippreihen2(Reihen_anzahl, 10) = Tippreihen1(Reihe1, 10)
                    Tippreihen2(Reihen_anzahl, 11) = Tippreihen1(Reihe1, 11)
                    Tippreihen2(Reihen_anzahl, 12) = Tippreihen1(Reihe1, 12)
                    Tippreihen2(Reihen_anzahl, 13) = Tippreihen1(Reihe1, 13)
                    Tippreihen2(Reihen_anzahl, 14) = Tippreihen1(Reihe1, 14)
                    Tippreihen2(Reihen_anzahl, 15) = Tippreihen1(Reihe1, 15)
                    ' ausgabe der gefilterten reihen.
                    If Reihen_anzahl <= Boxgrenze Then
                        Text1 = ""
                        For No2 = 1 To 13
                            Text1 = Text1 & Tippreihen2(Reihen_anzahl, No2).ToString & " "
                        Next
                        ListBox2.Items.Add(Text1)
                    End If
                End If
weiter:
            Next Reihe1
            AnzahlReihen2 = Reihen_anzahl
            TBAnzahlReihen2.Text = AnzahlReihen2.ToString
            Cursor.Current = Cursors.Default ' Cursor wieder normal setzen
        Catch ex As Exception
            MessageBox.Show("Leider kam ein Fehler :  " & " " & ex.Message, "Fehler beim importieren", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


        ' The same registration gate as in Button2_Click, applied after the result is already
        ' listed.
        If registriert_CB(5) = False Then
            MessageBox.Show("Diese Funktion ist in dieser Version, nur zu Testzwecken. Wenn Ihnen diese Funktion gefällt können Sie diese gerne dazubuchen.", "Information", MessageBoxButtons.OK)
            TextBox353.Visible = True
            AnzahlReihen2 = 0
            Exit Sub
        End If
        If Not registriert Then
            MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
            TextBox353.Visible = True
            AnzahlReihen2 = 0
            Exit Sub
        End If
    End Sub
End Class
