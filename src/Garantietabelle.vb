' Enumerates every outcome row for SystemZahl matches, each match taking 0, 1 or 2, and keeps the
' rows that pass the checked filters in Tippreihen2. It then scores each kept row against the
' AnzahlReihen system rows in Tippreihen and counts how many system rows reach each rank: all
' matches equal, one differing, two differing, three differing. Each combination of those counts
' is tallied in a four-dimensional histogram. Nonzero cells go to ListView1 and HtmlWerte, and
' per-rank totals go to ListView2. Tippreihen, AnzahlReihen, imz and SystemZahl (11 to 15) must be
' set before the click.
Partial Public Class Garantietabelle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in three stages that pass results through shared locals. Enumeration and filtering fill
    ''' Tippreihen2 and l. Matching fills matrixmatch. Listing reads matrixmatch into the list views
    ''' and HtmlWerte. z6, z7 and c7 mean different things in each stage, and each stage resets them
    ''' before use.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' As locals these all start at 0 on every click. l ends as the number of stored outcome
        ' rows, and pp drives the alternate shading in ListView1.
        Dim pp, zz, i20, i, i2, i3, r, z1, l, c7, z6, z7, z4, z5, z2, z3 As Integer
        Try


            Dim matrix3(15, 2) As Integer
            ' Per match, a code for which of imz(i, 0), imz(i, 1) and imz(i, 2) are positive;
            ' index 0 is unused.
            Dim ziehort(15) As Integer
            ' The current outcome row as base-3 digits, with a20(1) the most significant and
            ' a20(SystemZahl) the least; index 0 is unused.
            Dim a20(15) As Integer
            ' Indexed by the number of system rows in rank 1 (0 or 1), rank 2 (0 to 30), rank 3 (0
            ' to 500) and rank 4 (0 to 4000). It holds 2 × 31 × 501 × 4001 = 124,279,062 Integers,
            ' about 497 MB, and a failed allocation is caught by the outermost Catch.
            Dim matrixmatch(1, 30, 500, 4000) As Integer
            Dim newListItem As ListViewItem
            ' The cursor returns to default only at the end of the last Try block.
            Cursor.Current = Cursors.WaitCursor
            ' Both lists are rebuilt from scratch on every click.
            ListView1.Items.Clear()
            ListView2.Items.Clear()
            ' Row 0 is unused, and columns 1 to SystemZahl hold one outcome of 0, 1 or 2 per
            ' match. There is room for at least 1,500,000 outcomes, and for all 3^SystemZahl of
            ' them unfiltered (3^13 = 1,594,323).
            ReDim Tippreihen2(Math.Max(1500000, 3 ^ SystemZahl), 15)

            ' Gives each match a code that tells the RadioButton8 filter which outcomes that match
            ' may take.
            For i = 1 To SystemZahl 'ändert sich L[1,3]  und L[1,4] so wird dies örtlich geändert und kann auch 1 und mehr sein 

                ' Code 10 survives when all three imz columns are positive or none are, and the
                ' filter then allows any outcome for that match.
                ziehort(i) = 10 'frühere Version

                ' A single positive column pins the match: code 1 for column 1, 2 for column 0 and
                ' 3 for column 2.
                If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) = 0 Then ziehort(i) = 1
                If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then ziehort(i) = 2
                If imz(i, 1) = 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then ziehort(i) = 3
                ' Lines with the same condition run in order and the later one wins. Columns 1 and
                ' 0 end as 6, columns 0 and 2 as 8, and columns 1 and 2 as 9, so codes 4, 5 and 7
                ' are never left in place. Example: imz(i, 1) = 3, imz(i, 0) = 2, imz(i, 2) = 0 is
                ' set to 4, then to 6.
                If imz(i, 1) > 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then ziehort(i) = 4
                If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then ziehort(i) = 5
                If imz(i, 1) > 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then ziehort(i) = 6
                If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) > 0 Then ziehort(i) = 7
                If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) > 0 Then ziehort(i) = 8
                If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then ziehort(i) = 9

            Next

            zz = 0
            ' zz is set to 0 just before, so the enumeration block always runs.
            If zz = 0 Then 'a[1]   0-2' ist nur 3

                ' The counter starts one step below all zeros. With the last digit at -1, the
                ' first increment gives the row 0,0,…,0 as the first candidate.
                For i = 1 To SystemZahl - 1
                    a20(i) = 0
                Next

                a20(SystemZahl) = -1

                ' Each pass advances a20 by one in base 3 and then tests the new row. The loop
                ' ends on the pass where the final carry pushes a20(1) to 3, after the row 2,2,…,2
                ' has been handled. With SystemZahl = 11 this gives 3^11 = 177,147 candidate rows
                ' before filtering.
                While a20(1) < 3

                    ' Only the block for the current SystemZahl runs; each block is the same carry
                    ' chain, written out for its number of digits.
                    If SystemZahl = 11 Then

                        ' The last digit is tested against 2 before incrementing, and the others
                        ' against 3 after incrementing, which gives the same base-3 carry.
                        ' Example: …,0,1,2 becomes …,0,2,0, because the last digit wraps to 0 and
                        ' the next digit goes from 1 to 2 without reaching 3.
                        If a20(11) = 2 Then
                            a20(11) = 0
                            a20(10) += 1
                            If a20(10) = 3 Then
                                a20(10) = 0
                                a20(9) += 1
                                If a20(9) = 3 Then
                                    a20(9) = 0
                                    a20(8) += 1
                                    If a20(8) = 3 Then
                                        a20(8) = 0
                                        a20(7) += 1
                                        If a20(7) = 3 Then
                                            a20(7) = 0
                                            a20(6) += 1
                                            If a20(6) = 3 Then
                                                a20(6) = 0
                                                a20(5) += 1
                                                If a20(5) = 3 Then
                                                    a20(5) = 0
                                                    a20(4) += 1
                                                    If a20(4) = 3 Then
                                                        a20(4) = 0
                                                        a20(3) += 1
                                                        If a20(3) = 3 Then
                                                            a20(3) = 0
                                                            a20(2) += 1
                                                            If a20(2) = 3 Then
                                                                a20(2) = 0
                                                                a20(1) += 1
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            ' No carry is needed, so only the last digit changes.
                            a20(11) += 1
                        End If
                    End If

                    ' Same carry chain for 12 digits, starting at a20(12).
                    If SystemZahl = 12 Then

                        If a20(12) = 2 Then
                            a20(12) = 0
                            a20(11) += 1
                            If a20(11) = 3 Then
                                a20(11) = 0
                                a20(10) += 1
                                If a20(10) = 3 Then
                                    a20(10) = 0
                                    a20(9) += 1
                                    If a20(9) = 3 Then
                                        a20(9) = 0
                                        a20(8) += 1
                                        If a20(8) = 3 Then
                                            a20(8) = 0
                                            a20(7) += 1
                                            If a20(7) = 3 Then
                                                a20(7) = 0
                                                a20(6) += 1
                                                If a20(6) = 3 Then
                                                    a20(6) = 0
                                                    a20(5) += 1
                                                    If a20(5) = 3 Then
                                                        a20(5) = 0
                                                        a20(4) += 1
                                                        If a20(4) = 3 Then
                                                            a20(4) = 0
                                                            a20(3) += 1
                                                            If a20(3) = 3 Then
                                                                a20(3) = 0
                                                                a20(2) += 1
                                                                If a20(2) = 3 Then
                                                                    a20(2) = 0
                                                                    a20(1) += 1
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            a20(12) += 1
                        End If
                    End If

                    ' Same carry chain for 13 digits, starting at a20(13).
                    If SystemZahl = 13 Then

                        If a20(13) = 2 Then
                            a20(13) = 0
                            a20(12) += 1
                            If a20(12) = 3 Then
                                a20(12) = 0
                                a20(11) += 1
                                If a20(11) = 3 Then
                                    a20(11) = 0
                                    a20(10) += 1
                                    If a20(10) = 3 Then
                                        a20(10) = 0
                                        a20(9) += 1
                                        If a20(9) = 3 Then
                                            a20(9) = 0
                                            a20(8) += 1
                                            If a20(8) = 3 Then
                                                a20(8) = 0
                                                a20(7) += 1
                                                If a20(7) = 3 Then
                                                    a20(7) = 0
                                                    a20(6) += 1
                                                    If a20(6) = 3 Then
                                                        a20(6) = 0
                                                        a20(5) += 1
                                                        If a20(5) = 3 Then
                                                            a20(5) = 0
                                                            a20(4) += 1
                                                            If a20(4) = 3 Then
                                                                a20(4) = 0
                                                                a20(3) += 1
                                                                If a20(3) = 3 Then
                                                                    a20(3) = 0
                                                                    a20(2) += 1
                                                                    If a20(2) = 3 Then
                                                                        a20(2) = 0
                                                                        a20(1) += 1
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            a20(13) += 1
                        End If
                    End If

                    ' Same carry chain for 14 digits, starting at a20(14).
                    If SystemZahl = 14 Then

                        If a20(14) = 2 Then
                            a20(14) = 0
                            a20(13) += 1
                            If a20(13) = 3 Then
                                a20(13) = 0
                                a20(12) += 1
                                If a20(12) = 3 Then
                                    a20(12) = 0
                                    a20(11) += 1
                                    If a20(11) = 3 Then
                                        a20(11) = 0
                                        a20(10) += 1
                                        If a20(10) = 3 Then
                                            a20(10) = 0
                                            a20(9) += 1
                                            If a20(9) = 3 Then
                                                a20(9) = 0
                                                a20(8) += 1
                                                If a20(8) = 3 Then
                                                    a20(8) = 0
                                                    a20(7) += 1
                                                    If a20(7) = 3 Then
                                                        a20(7) = 0
                                                        a20(6) += 1
                                                        If a20(6) = 3 Then
                                                            a20(6) = 0
                                                            a20(5) += 1
                                                            If a20(5) = 3 Then
                                                                a20(5) = 0
                                                                a20(4) += 1
                                                                If a20(4) = 3 Then
                                                                    a20(4) = 0
                                                                    a20(3) += 1
                                                                    If a20(3) = 3 Then
                                                                        a20(3) = 0
                                                                        a20(2) += 1
                                                                        If a20(2) = 3 Then
                                                                            a20(2) = 0
                                                                            a20(1) += 1
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            a20(14) += 1
                        End If
                    End If

                    ' Same carry chain for 15 digits, starting at a20(15).
                    If SystemZahl = 15 Then

                        If a20(15) = 2 Then
                            a20(15) = 0
                            a20(14) += 1
                            If a20(14) = 3 Then
                                a20(14) = 0
                                a20(13) += 1
                                If a20(13) = 3 Then
                                    a20(13) = 0
                                    a20(12) += 1
                                    If a20(12) = 3 Then
                                        a20(12) = 0
                                        a20(11) += 1
                                        If a20(11) = 3 Then
                                            a20(11) = 0
                                            a20(10) += 1
                                            If a20(10) = 3 Then
                                                a20(10) = 0
                                                a20(9) += 1
                                                If a20(9) = 3 Then
                                                    a20(9) = 0
                                                    a20(8) += 1
                                                    If a20(8) = 3 Then
                                                        a20(8) = 0
                                                        a20(7) += 1
                                                        If a20(7) = 3 Then
                                                            a20(7) = 0
                                                            a20(6) += 1
                                                            If a20(6) = 3 Then
                                                                a20(6) = 0
                                                                a20(5) += 1
                                                                If a20(5) = 3 Then
                                                                    a20(5) = 0
                                                                    a20(4) += 1
                                                                    If a20(4) = 3 Then
                                                                        a20(4) = 0
                                                                        a20(3) += 1
                                                                        If a20(3) = 3 Then
                                                                            a20(3) = 0
                                                                            a20(2) += 1
                                                                            If a20(2) = 3 Then
                                                                                a20(2) = 0
                                                                                a20(1) += 1
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            a20(15) += 1
                        End If
                    End If

                    ' Here c7 is a reject flag: 0 keeps the row and 1 drops it. The count and run
                    ' filters run only while it is still 0.
                    c7 = 0

                    ' Location filter: each match must take an outcome allowed by its ziehort
                    ' code, and the first match that breaks this rejects the row. Example: code 6
                    ' (imz columns 1 and 0 positive) rejects a row with a20(i) = 2.
                    If RadioButton8.Checked = True Then

                        For i = 1 To SystemZahl

                            ' Codes 1, 2 and 3 require one exact outcome. Codes 4 to 9 forbid one
                            ' outcome. Code 10 matches none of these tests and allows all three.
                            If ziehort(i) = 1 And a20(i) <> 1 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 2 And a20(i) <> 0 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 3 And a20(i) <> 2 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 4 And a20(i) = 2 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 5 And a20(i) = 0 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 6 And a20(i) = 2 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 7 And a20(i) = 1 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 8 And a20(i) = 1 Then
                                c7 = 1
                                Exit For
                            End If

                            If ziehort(i) = 9 And a20(i) = 0 Then
                                c7 = 1
                                Exit For
                            End If
                        Next
                    End If


                    ' Count filter: the numbers of 1s, 0s and 2s in the row must each lie within
                    ' their inclusive min and max bounds. Example: with Anzahl2max = 3, a row
                    ' containing four 2s is dropped.
                    If RadioButton3.Checked = True And c7 = 0 Then

                        z6 = 0
                        z7 = 0
                        z2 = 0

                        For i = 1 To SystemZahl

                            If a20(i) = 1 Then
                                z6 += 1
                            End If

                            If a20(i) = 0 Then
                                z7 += 1
                            End If

                            If a20(i) = 2 Then
                                z2 += 1
                            End If

                        Next

                        If z6 < Anzahl1min OrElse z7 < Anzahl0min OrElse z2 < Anzahl2min Then
                            c7 = 1
                        End If

                        If z6 > Anzahl1max OrElse z7 > Anzahl0max OrElse z2 > Anzahl2max Then
                            c7 = 1
                        End If

                    End If

                    ' Run filter: z3, z4 and z5 count how often a 0, 1 or 2 repeats the outcome of
                    ' the previous match within the current run, so a run of length n reaches n -
                    ' 1. Example: 0,0,0,1 reaches z3 = 2 at the third match, and with ATipp0max =
                    ' 1 the row is dropped.
                    If RadioButton5.Checked = True And c7 = 0 Then

                        z3 = 0
                        z4 = 0
                        z5 = 0

                        For i = 2 To SystemZahl

                            If a20(i - 1) = 0 And a20(i) = 0 Then
                                z3 += 1
                            End If

                            If a20(i - 1) = 1 And a20(i) = 1 Then
                                z4 += 1
                            End If

                            If a20(i - 1) = 2 And a20(i) = 2 Then
                                z5 += 1
                            End If

                            ' The limit check comes before the resets below, so each run is tested
                            ' at its full length before its counter is cleared.
                            If z3 > ATipp0max OrElse z4 > ATipp1max OrElse z5 > ATipp2max Then
                                c7 = 1
                            End If

                            ' A run ends when the next outcome differs, and its counter restarts
                            ' at 0.
                            If a20(i - 1) = 0 And a20(i) <> 0 Then
                                z3 = 0
                            End If

                            If a20(i - 1) = 1 And a20(i) <> 1 Then
                                z4 = 0
                            End If

                            If a20(i - 1) = 2 And a20(i) <> 2 Then
                                z5 = 0
                            End If
                        Next

                        ' Tests the counts left by a run that reaches the last match.
                        If z3 > ATipp0max OrElse z4 > ATipp1max OrElse z5 > ATipp2max Then
                            c7 = 1
                        End If


                    End If

                    ' The a20(1) < 3 test skips the state left after the final carry, which is not
                    ' a real outcome row.
                    If a20(1) < 3 And c7 = 0 Then

                        ' l is both the count of stored rows and their index, so Tippreihen2 is
                        ' filled from row 1.
                        l += 1

                        For i = 1 To SystemZahl
                            Tippreihen2(l, i) = a20(i)
                        Next

                    End If

                End While

                ' Shows how many candidate rows passed the filters.
                TextBox74.Text = l.ToString

            End If

            Try

                ' AnzahlReihen2 is the denominator of every percentage shown below.
                AnzahlReihen2 = l

                ' For each stored outcome row, counts the system rows in each rank: z1 with all
                ' matches equal, z6 with one differing, r with two differing and z7 with three
                ' differing. These follow the rank headings set later in HtmlWerte.
                For i = 1 To l

                    ' The rank counters restart for every outcome row.
                    i20 = 0
                    z1 = 0
                    z6 = 0
                    z7 = 0

                    z6 = 0
                    z7 = 0
                    r = 0

                    z4 = 0
                    z5 = 0
                    z2 = 0
                    z3 = 0

                    ' Compares the outcome row with every system row, position by position.
                    For i2 = 1 To AnzahlReihen

                        ' c7 now counts equal positions. Positions 1 to 11 are always compared,
                        ' and 12 to 15 only when SystemZahl reaches them.
                        c7 = 0

                        If Tippreihen(i2, 1) = Tippreihen2(i, 1) Then c7 += 1
                        If Tippreihen(i2, 2) = Tippreihen2(i, 2) Then c7 += 1
                        If Tippreihen(i2, 3) = Tippreihen2(i, 3) Then c7 += 1
                        If Tippreihen(i2, 4) = Tippreihen2(i, 4) Then c7 += 1
                        If Tippreihen(i2, 5) = Tippreihen2(i, 5) Then c7 += 1
                        If Tippreihen(i2, 6) = Tippreihen2(i, 6) Then c7 += 1
                        If Tippreihen(i2, 7) = Tippreihen2(i, 7) Then c7 += 1
                        If Tippreihen(i2, 8) = Tippreihen2(i, 8) Then c7 += 1
                        If Tippreihen(i2, 9) = Tippreihen2(i, 9) Then c7 += 1
                        If Tippreihen(i2, 10) = Tippreihen2(i, 10) Then c7 += 1
                        If Tippreihen(i2, 11) = Tippreihen2(i, 11) Then c7 += 1
                        If SystemZahl > 11 Then If Tippreihen(i2, 12) = Tippreihen2(i, 12) Then c7 += 1
                        If SystemZahl > 12 Then If Tippreihen(i2, 13) = Tippreihen2(i, 13) Then c7 += 1
                        If SystemZahl > 13 Then If Tippreihen(i2, 14) = Tippreihen2(i, 14) Then c7 += 1
                        If SystemZahl > 14 Then If Tippreihen(i2, 15) = Tippreihen2(i, 15) Then c7 += 1

                        ' With 11 matches only three ranks are tallied (11, 10 and 9 equal), so z7
                        ' stays 0 and the fourth index of matrixmatch is always 0. Fewer equal
                        ' positions count toward no rank.
                        If SystemZahl = 11 Then

                            If c7 = 9 Then r += 1
                            If c7 = 10 Then z6 += 1
                            If c7 = 11 Then z1 += 1

                        End If

                        ' From 12 matches on, the four ranks are SystemZahl, SystemZahl - 1,
                        ' SystemZahl - 2 and SystemZahl - 3 equal positions. For example, with 13
                        ' matches c7 = 12 adds to z6.
                        If SystemZahl = 12 Then
                            If c7 = 9 Then z7 += 1
                            If c7 = 10 Then r += 1
                            If c7 = 11 Then z6 += 1
                            If c7 = 12 Then z1 += 1

                        End If

                        If SystemZahl = 13 Then
                            If c7 = 10 Then z7 += 1
                            If c7 = 11 Then r += 1
                            If c7 = 12 Then z6 += 1
                            If c7 = 13 Then z1 += 1

                        End If

                        If SystemZahl = 14 Then

                            If c7 = 11 Then z7 += 1
                            If c7 = 12 Then r += 1
                            If c7 = 13 Then z6 += 1
                            If c7 = 14 Then z1 += 1
                        End If


                        If SystemZahl = 15 Then
                            If c7 = 12 Then z7 += 1
                            If c7 = 13 Then r += 1
                            If c7 = 14 Then z6 += 1
                            If c7 = 15 Then z1 += 1
                        End If

                    Next

                    ' The inner Try lets one outcome row fail without stopping the others.
                    Try

                        ' Example: with 13 matches, an outcome that one system row matches fully,
                        ' three match in 12 positions and none in 11 or 10 adds 1 to cell (1, 3,
                        ' 0, 0).
                        If z1 < 2 Then
                            matrixmatch(z1, z6, r, z7) += 1 'jetzt sind die Variablen neu benannt bei 15 von 12 und aufwärts 

                        End If

                        ' Two or more system rows that equal the outcome in every compared
                        ' position must be identical over those positions. Such outcomes trigger
                        ' this warning and are not tallied.
                        If z1 > 1 Then
                            MsgBox("Sie haben doppelte Reihen in Ihrem System")
                        End If
                    Catch ex As Exception
                        ' A count above 30 in rank 2, 500 in rank 3 or 4000 in rank 4 falls
                        ' outside matrixmatch. The exception lands here, the message appears, and
                        ' that outcome row is left out of the tallies.
                        MsgBox("Ihr System ist zu klein, Die können dieses System nicht mit Ihrem Computer berechnen")
                    End Try

                Next

            Catch ex As Exception

                ' Reports the exception together with the loop indices and the digits of a20 at
                ' the time of failure.
                MessageBox.Show("" + ex.Message + "0.  Leider ist Ihr System momentan zu klein um diese Berechnung durchzuführen!" + i.ToString + "-" + i2.ToString + "-" + i3.ToString + "-" + "a1:--" + a20(1).ToString + "-" + a20(2).ToString + "-" + a20(3).ToString + "-" + a20(4).ToString + "-" + a20(5).ToString + "-" + a20(6).ToString + "-" + a20(7).ToString + "-" + a20(8).ToString + "-" + a20(9).ToString + "-" + a20(10).ToString + "-" + a20(11).ToString + "-" + a20(12).ToString + "-" + a20(13).ToString + "-" + a20(14).ToString + "-" + a20(15).ToString, "System überlastet", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Try

            ' Row 0 of HtmlWerte holds the column headings, and data rows follow from row 1.
            HtmlWerte(0, 1) = "1. Rang : "
            HtmlWerte(0, 2) = "2. Rang : "
            HtmlWerte(0, 3) = "3. Rang : "
            HtmlWerte(0, 4) = "4. Rang : "
            HtmlWerte(0, 5) = "Anzahl  : "
            HtmlWerte(0, 6) = "Prozent : "

            ' laufSPD, laufSPC, laufSPB and laufSP sum the outcome rows whose best rank is 1, 2, 3
            ' and 4. laufA2 to laufD2 count the cells that feed each sum.
            Dim laufSP, laufA2, laufk2 As Integer
            Dim laufSPB, laufB2, laufSPC, laufC2, laufSPD, laufD2 As Integer
            Dim zepp, zeppx, zeppy, zeppz As Integer

            Try

                ' The bounds 500 and 4000 cover every cell of matrixmatch.
                For zepp = 0 To 1

                    For zeppx = 0 To 30

                        For zeppy = 0 To 500

                            For zeppz = 0 To 4000

                                ' Only combinations that occurred are listed.
                                If (matrixmatch(zepp, zeppx, zeppy, zeppz) > 0) And (SystemZahl > 10) Then

                                    ' laufk2 is the HtmlWerte row for this cell. pp counts to 2 so
                                    ' that every second listed cell is shaded PaleGreen.
                                    laufk2 = laufk2 + 1
                                    pp = pp + 1

                                    ' The item text is the rank-1 count. The subitems add the rank
                                    ' 2, 3 and 4 counts, the number of outcome rows in the cell
                                    ' and their share.
                                    newListItem = New ListViewItem(zepp.ToString, 1)

                                    If pp = 2 Then
                                        newListItem.BackColor = Color.PaleGreen
                                    End If

                                    newListItem.SubItems.Add(zeppx.ToString)
                                    newListItem.SubItems.Add(zeppy.ToString)
                                    newListItem.SubItems.Add(zeppz.ToString)
                                    newListItem.SubItems.Add(matrixmatch(zepp, zeppx, zeppy, zeppz).ToString)
                                    ' The percentage keeps two decimals: count / AnzahlReihen2 ×
                                    ' 10000 is rounded by CInt and then divided by 100. Example:
                                    ' 1000 of 177,147 rows gives 56.45, which rounds to 56 and is
                                    ' shown as 0.56.
                                    newListItem.SubItems.Add((CInt(matrixmatch(zepp, zeppx, zeppy, zeppz) / AnzahlReihen2 * 10000) / 100).ToString)

                                    HtmlWerte(laufk2, 1) = zepp.ToString
                                    HtmlWerte(laufk2, 2) = zeppx.ToString
                                    HtmlWerte(laufk2, 3) = zeppy.ToString
                                    HtmlWerte(laufk2, 4) = zeppz.ToString
                                    HtmlWerte(laufk2, 5) = matrixmatch(zepp, zeppx, zeppy, zeppz).ToString
                                    HtmlWerte(laufk2, 6) = (CInt(matrixmatch(zepp, zeppx, zeppy, zeppz) / AnzahlReihen2 * 10000) / 100).ToString

                                    ListView1.Items.Add(newListItem)

                                    If pp = 2 Then
                                        pp = 0
                                    End If
                                    'Spaltensumme

                                    If zepp = 0 And zeppx = 0 And zeppy = 0 And zeppz <> 0 Then
                                        ' This adds cells with no hit in ranks 1 to 3 but some hit
                                        ' in rank 4 to the rank-4 total. Cell (0, 0, 0, 0) would
                                        ' add to no total, but it is never listed in any case.
                                        laufA2 = laufA2 + 1
                                        laufSP = laufSP + (matrixmatch(zepp, zeppx, zeppy, zeppz))
                                    End If

                                    ' Best rank 3: no full hit and no rank-2 hit, with any rank-4
                                    ' count.
                                    If zepp = 0 And zeppx = 0 And zeppy <> 0 Then
                                        laufB2 = laufB2 + 1
                                        laufSPB = laufSPB + (matrixmatch(zepp, zeppx, zeppy, zeppz))
                                    End If

                                    ' Best rank 2: no full hit, with any rank-3 and rank-4 counts.
                                    ' The four conditions exclude one another, so each outcome row
                                    ' adds to at most one total.
                                    If zepp = 0 And zeppx <> 0 Then
                                        laufC2 = laufC2 + 1
                                        laufSPC = laufSPC + (matrixmatch(zepp, zeppx, zeppy, zeppz))
                                    End If

                                    ' Any cell with a full hit counts for rank 1, whatever the
                                    ' lower ranks hold.
                                    If zepp = 1 Then
                                        laufD2 = laufD2 + 1
                                        laufSPD = laufSPD + (matrixmatch(zepp, zeppx, zeppy, zeppz))
                                    End If

                                End If
                            Next

                        Next

                    Next

                Next

            Catch ex As Exception

                ' Same report as the matching stage, but with the histogram indices reached.
                MessageBox.Show("" + ex.Message + "1.  Leider ist Ihr System momentan zu klein um diese Berechnung durchzuführen!" + zepp.ToString + "-" + zeppx.ToString + "-" + zeppy.ToString + "-" + "a1:--" + a20(1).ToString + "-" + a20(2).ToString + "-" + a20(3).ToString + "-" + a20(4).ToString + "-" + a20(5).ToString + "-" + a20(6).ToString + "-" + a20(7).ToString + "-" + a20(8).ToString + "-" + a20(9).ToString + "-" + a20(10).ToString + "-" + a20(11).ToString + "-" + a20(12).ToString + "-" + a20(13).ToString + "-" + a20(14).ToString + "-" + a20(15).ToString, "System überlastet", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Try

            Try

                ' The first ListView2 row holds the number of outcome rows per best rank, rank 1
                ' to rank 4 from left to right.
                newListItem = New ListViewItem(laufSPD.ToString, 1)
                newListItem.SubItems.Add(laufSPC.ToString)
                newListItem.SubItems.Add(laufSPB.ToString)
                newListItem.SubItems.Add(laufSP.ToString)
                ListView2.Items.Add(newListItem)

                ' The second row holds the same totals as percentages of AnzahlReihen2. With no
                ' stored rows, 0 / 0 gives NaN, CInt throws, and the Catch below reports it.
                newListItem = New ListViewItem((CInt(laufSPD / AnzahlReihen2 * 10000) / 100).ToString + "%", 1)
                newListItem.SubItems.Add((CInt(laufSPC / AnzahlReihen2 * 10000) / 100).ToString + "%")
                newListItem.SubItems.Add((CInt(laufSPB / AnzahlReihen2 * 10000) / 100).ToString + "%")
                newListItem.SubItems.Add((CInt(laufSP / AnzahlReihen2 * 10000) / 100).ToString + "%")
                ListView2.Items.Add(newListItem)

                ' The percentage totals become one more HtmlWerte row after the cells.
                ' AnzahlHTMLReihen counts rows 1 to laufk2, including this one.
                laufk2 += 1
                HtmlWerte(laufk2, 1) = (CInt(laufSPD / AnzahlReihen2 * 10000) / 100).ToString + "%"
                HtmlWerte(laufk2, 2) = (CInt(laufSPC / AnzahlReihen2 * 10000) / 100).ToString + "%"
                HtmlWerte(laufk2, 3) = (CInt(laufSPB / AnzahlReihen2 * 10000) / 100).ToString + "%"
                HtmlWerte(laufk2, 4) = (CInt(laufSP / AnzahlReihen2 * 10000) / 100).ToString + "%"

                AnzahlHTMLReihen = laufk2

                ' Reached only if this block completes without an exception.
                Cursor.Current = Cursors.Default

            Catch ex As Exception

                ' Reports failures while building the totals rows.
                MessageBox.Show("" + ex.Message + "2.  Leider ist Ihr System momentan zu klein um diese Berechnung durchzuführen!" + zepp.ToString + "-" + zeppx.ToString + "-" + zeppy.ToString + "-" + "a1:--" + a20(1).ToString + "-" + a20(2).ToString + "-" + a20(3).ToString + "-" + a20(4).ToString + "-" + a20(5).ToString + "-" + a20(6).ToString + "-" + a20(7).ToString + "-" + a20(8).ToString + "-" + a20(9).ToString + "-" + a20(10).ToString + "-" + a20(11).ToString + "-" + a20(12).ToString + "-" + a20(13).ToString + "-" + a20(14).ToString + "-" + a20(15).ToString, "System überlastet", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Try

        Catch ex As Exception

            ' Outermost handler, which also catches a failed allocation of the arrays above. It
            ' reports the loop indices and z1.
            MessageBox.Show("" + ex.Message + " Leider ist Ihr System momentan zu klein um diese Berechnung durchzuführen!" + i.ToString + "-" + i2.ToString + "-" + i3.ToString + "-" + "z:-" + z1.ToString + "-" + "a1:--" + a(1).ToString + "-" + a(2).ToString + "-" + a(3).ToString + "-" + a(4).ToString + "-" + a(5).ToString + "-" + a(6).ToString + "-" + a(7).ToString + "-" + a(8).ToString + "-" + a(9).ToString + "-" + a(10).ToString + "-" + a(11).ToString + "-" + a(12).ToString + "-" + a(13).ToString + "-" + a(14).ToString + "-" + a(15).ToString, "System überlastet", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try

    End Sub

End Class
