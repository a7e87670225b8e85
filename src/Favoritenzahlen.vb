''' <summary>
''' Form that counts, for each of the first 13 positions of the shared tip rows, how many rows hold
''' the value 0, 1 or 2, shows these counts, and thins the row set by dropping rows that hold the
''' rarest value still present. Data flows from the shared Tippreihen array and its row count
''' AnzahlReihen into the imz table, and the two filter handlers write the surviving rows into
''' Tippreihen2 and AnzahlReihen2. Button46 runs one pass and leaves Tippreihen unchanged. Button1
''' runs several passes and copies each result back into Tippreihen, so later passes and a refresh
''' through aktualisiere see the reduced set. Each handler zeroes and rebuilds imz for positions 1
''' to 13 before using it, so the handlers need no particular call order.
''' </summary>
Public Class Favoritenzahlen

    ''' <summary>
    ''' Refresh reruns the whole load routine, so the counts and the row list reflect Tippreihen as
    ''' it is now, for example after Button1 has shrunk it.
    ''' </summary>
    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        Call Favoritenzahlen_Load(sender, e)
    End Sub

    Dim wert(0 To 15) As Byte
    ''' <summary>
    ''' Count table indexed by position and tip value: imz(p, v) is the number of rows whose entry
    ''' at position p equals v, for v in 0, 1 and 2.
    ''' </summary>
    Dim imz(0 To 15, 0 To 2) As Integer
    Dim im(0 To 15, 0 To 2) As Byte

    Private Sub Favoritenzahlen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ListBox1.Items.Clear()
        ' Only positions 1 to 13 are cleared here, which matches the positions shown in the text
        ' boxes below.
        For i8 As Integer = 1 To 13
            im(i8, 1) = 0
            im(i8, 0) = 0
            im(i8, 2) = 0
            imz(i8, 1) = 0
            imz(i8, 0) = 0
            imz(i8, 2) = 0
        Next
        ' Counting runs over SystemZahl positions per row. An entry other than 0, 1 or 2 is
        ' counted nowhere.
        For i7 As Integer = 1 To AnzahlReihen
            For i As Integer = 1 To SystemZahl
                If Tippreihen(i7, i) = 1 Then imz(i, 1) += 1
                If Tippreihen(i7, i) = 0 Then imz(i, 0) += 1
                If Tippreihen(i7, i) = 2 Then imz(i, 2) += 1
            Next i

            ' Only the first Boxgrenze rows are listed, but every row still counts toward the
            ' counts above. A listed line looks like "Nr.: 3 - 1 0 2 ..." with a trailing space.
            If i7 <= Boxgrenze Then
                Dim Cola As String
                Cola = ""
                For i As Integer = 1 To SystemZahl
                    Cola = Cola & Tippreihen(i7, i).ToString & " "
                Next i
                ListBox1.Items.Add("Nr.: " & i7.ToString & " - " & Cola)
            End If
        Next i7
        ' Each position has three boxes, in the order value 1, value 0, value 2: TextBox18 to 20
        ' show position 1, TextBox21 to 23 show position 2, and so on up to TextBox54 to 56 for
        ' position 13.
        TextBox18.Text = imz(1, 1).ToString
        TextBox19.Text = imz(1, 0).ToString
        TextBox20.Text = imz(1, 2).ToString
        TextBox21.Text = imz(2, 1).ToString
        TextBox22.Text = imz(2, 0).ToString
        TextBox23.Text = imz(2, 2).ToString
        TextBox24.Text = imz(3, 1).ToString
        TextBox25.Text = imz(3, 0).ToString
        TextBox26.Text = imz(3, 2).ToString
        TextBox27.Text = imz(4, 1).ToString
        TextBox28.Text = imz(4, 0).ToString
        TextBox29.Text = imz(4, 2).ToString
        TextBox30.Text = imz(5, 1).ToString
        TextBox31.Text = imz(5, 0).ToString
        TextBox32.Text = imz(5, 2).ToString
        TextBox33.Text = imz(6, 1).ToString
        TextBox34.Text = imz(6, 0).ToString
        TextBox35.Text = imz(6, 2).ToString
        TextBox36.Text = imz(7, 1).ToString
        TextBox37.Text = imz(7, 0).ToString
        TextBox38.Text = imz(7, 2).ToString
        TextBox39.Text = imz(8, 1).ToString
        TextBox40.Text = imz(8, 0).ToString
        TextBox41.Text = imz(8, 2).ToString
        TextBox42.Text = imz(9, 1).ToString
        TextBox43.Text = imz(9, 0).ToString
        TextBox44.Text = imz(9, 2).ToString
        TextBox45.Text = imz(10, 1).ToString
        TextBox46.Text = imz(10, 0).ToString
        TextBox47.Text = imz(10, 2).ToString
        TextBox48.Text = imz(11, 1).ToString
        TextBox49.Text = imz(11, 0).ToString
        TextBox50.Text = imz(11, 2).ToString
        TextBox51.Text = imz(12, 1).ToString
        TextBox52.Text = imz(12, 0).ToString
        TextBox53.Text = imz(12, 2).ToString
        TextBox54.Text = imz(13, 1).ToString
        TextBox55.Text = imz(13, 0).ToString
        TextBox56.Text = imz(13, 2).ToString

        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Single filter pass that finds the least frequent nonzero (position, value) cell and keeps
    ''' only the rows that do not hold it, writing them to Tippreihen2.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ListBox2.Items.Clear()
        Dim n, xx, i, i4, mi, lx As Integer
        Dim col As String
        Dim gef As Boolean
        ' This local wert shadows the class field of the same name inside this handler.
        Dim wert As Integer
        xx = 0
        For i4 = 1 To 13
            imz(i4, 1) = 0
            imz(i4, 0) = 0
            imz(i4, 2) = 0
        Next i4
        ' Unlike the load routine, these counts always cover positions 1 to 13, whatever
        ' SystemZahl is.
        For n = 1 To AnzahlReihen
            For i4 = 1 To 13
                If Tippreihen(n, i4) = 1 Then imz(i4, 1) += 1
                If Tippreihen(n, i4) = 0 Then imz(i4, 0) += 1
                If Tippreihen(n, i4) = 2 Then imz(i4, 2) += 1
            Next i4
        Next n

        ' Start value for the minimum search. A cell is picked only if its count is above zero and
        ' below 10000, so a value that no row holds is never chosen.
        wert = 10000

        ' Strict less-than means a tie goes to the first cell met: lower positions come first, and
        ' within a position value 1 comes before 0, which comes before 2. For example, imz(1,1)=2,
        ' imz(1,0)=1 and imz(1,2)=0, with nothing smaller elsewhere, gives mi=1 and lx=0. The
        ' outer loop repeats the same scan, and once wert holds the minimum the later rounds
        ' change nothing.
        For n = 1 To AnzahlReihen
            For i4 = 1 To 13
                If imz(i4, 1) < wert And imz(i4, 1) > 0 Then
                    wert = imz(i4, 1)
                    mi = i4
                    lx = 1
                End If
                If imz(i4, 0) < wert And imz(i4, 0) > 0 Then
                    wert = imz(i4, 0)
                    mi = i4
                    lx = 0
                End If
                If imz(i4, 2) < wert And imz(i4, 2) > 0 Then
                    wert = imz(i4, 2)
                    mi = i4
                    lx = 2
                End If
            Next i4
        Next n

        ' A row is dropped when its entry at position mi equals lx. If no cell was picked, mi
        ' stays 0, matches no position, and every row is kept.
        For n = 1 To AnzahlReihen
            gef = False
            For i4 = 1 To 13
                If mi = i4 And lx = 1 And Tippreihen(n, i4) = 1 Then gef = True
                If mi = i4 And lx = 0 And Tippreihen(n, i4) = 0 Then gef = True
                If mi = i4 And lx = 2 And Tippreihen(n, i4) = 2 Then gef = True
            Next i4
            If gef = False Then
                xx += 1
                ' Survivors are numbered from 1 in xx. Only the first Boxgrenze of them are
                ' listed, but all of them are copied.
                If xx <= Boxgrenze Then
                    col = ""
                    For i = 1 To SystemZahl
                        col = col & Tippreihen(n, i).ToString & " "
                    Next i
                    ListBox2.Items.Add(col)
                End If

                ' Columns 1 to 15 are copied, even when fewer positions were counted.
                Tippreihen2(xx, 1) = Tippreihen(n, 1)
                Tippreihen2(xx, 2) = Tippreihen(n, 2)
                Tippreihen2(xx, 3) = Tippreihen(n, 3)
                Tippreihen2(xx, 4) = Tippreihen(n, 4)
                Tippreihen2(xx, 5) = Tippreihen(n, 5)
                Tippreihen2(xx, 6) = Tippreihen(n, 6)
                Tippreihen2(xx, 7) = Tippreihen(n, 7)
                Tippreihen2(xx, 8) = Tippreihen(n, 8)
                Tippreihen2(xx, 9) = Tippreihen(n, 9)
                Tippreihen2(xx, 10) = Tippreihen(n, 10)
                Tippreihen2(xx, 11) = Tippreihen(n, 11)
                Tippreihen2(xx, 12) = Tippreihen(n, 12)
                Tippreihen2(xx, 13) = Tippreihen(n, 13)
                Tippreihen2(xx, 14) = Tippreihen(n, 14)
                Tippreihen2(xx, 15) = Tippreihen(n, 15)
            End If
        Next n
        ' The last list line names the chosen position and value, for example "Spielnummer :
        ' 1----0".
        ListBox2.Items.Add("Spielnummer : " & mi.ToString & "----" & lx.ToString)
        AnzahlReihen2 = xx
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Repeats the filter pass as many times as NumericUpDown1 says, each time on the output of the
    ''' pass before.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ListBox2.Items.Clear()
        Dim n, xx, i, i4, mi, lx As Integer
        Dim gef As Boolean
        Dim wert, ii As Integer
        Dim nmu As Integer = CInt(NumericUpDown1.Value)

        ' With a value of 0 the loop body never runs, and the only effect is that ListBox2 is
        ' cleared.
        For ii = 1 To nmu
            For i4 = 1 To 13
                imz(i4, 1) = 0
                imz(i4, 0) = 0
                imz(i4, 2) = 0
            Next i4
            ' xx is reset on each pass, so survivor numbering restarts at 1 and Tippreihen2 is
            ' overwritten from the top.
            xx = 0
            For n = 1 To AnzahlReihen
                For i4 = 1 To 13
                    If Tippreihen(n, i4) = 1 Then imz(i4, 1) += 1
                    If Tippreihen(n, i4) = 0 Then imz(i4, 0) += 1
                    If Tippreihen(n, i4) = 2 Then imz(i4, 2) += 1
                Next i4
            Next n

            wert = 10000

            ' A cell removed in an earlier pass now has count 0 and is skipped, so each pass picks
            ' a cell that is still present. If all rows are identical, every nonzero count equals
            ' AnzahlReihen, so position 1's cell is chosen and every row is dropped. Later passes
            ' then find nothing to pick, and mi and lx keep their earlier values because they are
            ' declared outside the loop.
            For n = 1 To AnzahlReihen
                For i4 = 1 To 13
                    If imz(i4, 1) < wert And imz(i4, 1) > 0 Then
                        wert = imz(i4, 1)
                        mi = i4
                        lx = 1
                    End If
                    If imz(i4, 0) < wert And imz(i4, 0) > 0 Then
                        wert = imz(i4, 0)
                        mi = i4
                        lx = 0
                    End If
                    If imz(i4, 2) < wert And imz(i4, 2) > 0 Then
                        wert = imz(i4, 2)
                        mi = i4
                        lx = 2
                    End If
                Next i4
            Next n

            For n = 1 To AnzahlReihen
                gef = False
                For i4 = 1 To 13
                    If mi = i4 And lx = 1 And Tippreihen(n, i4) = 1 Then gef = True
                    If mi = i4 And lx = 0 And Tippreihen(n, i4) = 0 Then gef = True
                    If mi = i4 And lx = 2 And Tippreihen(n, i4) = 2 Then gef = True
                Next i4
                If gef = False Then
                    xx += 1
                    Tippreihen2(xx, 1) = Tippreihen(n, 1)
                    Tippreihen2(xx, 2) = Tippreihen(n, 2)
                    Tippreihen2(xx, 3) = Tippreihen(n, 3)
                    Tippreihen2(xx, 4) = Tippreihen(n, 4)
                    Tippreihen2(xx, 5) = Tippreihen(n, 5)
                    Tippreihen2(xx, 6) = Tippreihen(n, 6)
                    Tippreihen2(xx, 7) = Tippreihen(n, 7)
                    Tippreihen2(xx, 8) = Tippreihen(n, 8)
                    Tippreihen2(xx, 9) = Tippreihen(n, 9)
                    Tippreihen2(xx, 10) = Tippreihen(n, 10)
                    Tippreihen2(xx, 11) = Tippreihen(n, 11)
                    Tippreihen2(xx, 12) = Tippreihen(n, 12)
                    Tippreihen2(xx, 13) = Tippreihen(n, 13)
                    Tippreihen2(xx, 14) = Tippreihen(n, 14)
                    Tippreihen2(xx, 15) = Tippreihen(n, 15)
                End If
            Next
            ' One "Spielnummer" line is added per pass, so ListBox2 ends up with one line for each
            ' pass.
            ListBox2.Items.Add("Spielnummer : " & mi.ToString & "----" & lx.ToString)
            AnzahlReihen2 = xx
            TBAnzahlReihen2.Text = AnzahlReihen2.ToString
            ' Writing the survivors back into AnzahlReihen and Tippreihen is what makes the next
            ' pass, and a later refresh, work on the reduced set. Button46 does not do this.
            AnzahlReihen = AnzahlReihen2
            For i = 1 To AnzahlReihen
                Tippreihen(i, 0) = Tippreihen2(i, 0)
                Tippreihen(i, 1) = Tippreihen2(i, 1)
                Tippreihen(i, 2) = Tippreihen2(i, 2)
                Tippreihen(i, 3) = Tippreihen2(i, 3)
                Tippreihen(i, 4) = Tippreihen2(i, 4)
                Tippreihen(i, 5) = Tippreihen2(i, 5)
                Tippreihen(i, 6) = Tippreihen2(i, 6)
                Tippreihen(i, 7) = Tippreihen2(i, 7)
                Tippreihen(i, 8) = Tippreihen2(i, 8)
                Tippreihen(i, 9) = Tippreihen2(i, 9)
                Tippreihen(i, 10) = Tippreihen2(i, 10)
                Tippreihen(i, 11) = Tippreihen2(i, 11)
                Tippreihen(i, 12) = Tippreihen2(i, 12)
                Tippreihen(i, 13) = Tippreihen2(i, 13)
                Tippreihen(i, 14) = Tippreihen2(i, 14)
                Tippreihen(i, 15) = Tippreihen2(i, 15)
            Next
        Next

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
End Class
