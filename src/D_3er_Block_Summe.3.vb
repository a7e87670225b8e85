' Filters the rows of Tippreihen into Tippreihen2 when Button6 is clicked, keeping only rows that
' pass every check switched on by a check box. Each check cuts a row into blocks of three or two
' adjacent columns and turns each block's pattern of the values 1, 0 and 2 into a code. The codes
' are then summed and compared with a range, counted per pattern, or looked up as flags in TB or
' TB2_. Column positions can also be summed per value and compared with ranges. Each failed test
' adds one to k, which is reset for every row, and only a row whose k stays 0 is copied, listed
' and counted in AnzahlReihen2. The trendball checks only read TB and TB2_, so those arrays hold
' whatever flags were set before the click.
Partial Public Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The checks interact only through k, so their order does not change the result, and a new
    ''' check only has to add to k when a row fails it. A value other than 0, 1 or 2 matches no
    ''' pattern, so it adds nothing to a code sum, a count or a flag test.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' h counts the kept rows and is also the next free row of Tippreihen2; it starts at 0 on
        ' each click, so kept rows are written again from row 1.
        Dim a, g, h, k1, z0 As Integer
        Dim ztext1, ztextsum As String
        ' Shows the wait cursor while all rows are checked; the default cursor comes back once the
        ' loop has finished.
        Cursor.Current = Cursors.WaitCursor
        ' Clearing first makes the list show only the rows kept by this click, not those of an
        ' earlier one.
        ListBox2.Items.Clear()


        ' a1 has indices 0 to 9 and is shared scratch space: the partner checks use 1 to 9 as
        ' counts per pair code, and the sum check uses 0 to 2 as position sums per value, so each
        ' check clears the slots it uses before filling them.
        Dim a1(9) As Integer

        k = 0

        ' Tippreihen is read as (row, column), with rows 1 to AnzahlReihen and columns starting at
        ' 1.
        For a = 1 To AnzahlReihen

            ' k is declared outside this method; resetting it per row keeps one row's failures
            ' from rejecting the next row.
            k = 0

            'Check 3er Block normale Verteilung
            If CheckBox1.Checked = True Then
                ' z1 is also declared outside this method and keeps the last code sum after the
                ' click; it is cleared here before each row's triples are added.
                z1 = 0
                ' g takes the values 1, 4, 7 and 10, so the triples are columns 1-3, 4-6, 7-9 and
                ' 10-12, and column 13 is not read.
                g = 1
                Do
                    ' Ranking the values as 1→0, 0→1, 2→2 gives code = 9·rank(first) +
                    ' 3·rank(second) + rank(third) + 1, from 1 for 1,1,1 up to 27 for 2,2,2; the
                    ' conditions exclude each other, so at most one adds per triple.
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 2
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 3
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 4
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 5
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 6
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 7
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 8
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 9
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 10
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 11
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 12
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 13
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 0 Then
                        ' Example: 0,0,0 ranks 1,1,1 and gives 9 + 3 + 1 + 1 = 14.
                        z1 = z1 + 14
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 15
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 16
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 17
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 18
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 19
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 20
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 21
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 22
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 23
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 24
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 1 Then
                        z1 = z1 + 25
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 0 Then
                        z1 = z1 + 26
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 2 Then
                        z1 = z1 + 27
                    End If

                    ' Stepping by 3 past 10 ends the loop after the fourth triple, at g = 13.
                    g = g + 3
                Loop Until g > 10

                ' Four codes sum to 4 through 108; for a row 1,1,1 0,0,0 2,2,2 1,0,2 the sum is 1
                ' + 14 + 27 + 6 = 48, which is kept with limits 40 to 60, because both limits
                ' count as allowed.
                If z1 < NumericUpDown1.Value Or z1 > NumericUpDown2.Value Then
                    k = k + 1
                End If

            End If

            'Check 3er Block mit Trendball
            If CheckBox3.Checked = True Then
                ' z0 counts the triples whose pattern has its TB flag set.
                z0 = 0
                k1 = 0
                g = 1
                Do
                    ' k1 is 100 times the triple number, so triple n reads TB(100·n + code); for
                    ' example, a second triple of 0,0,0 (code 14) is tested against TB(214).
                    k1 = k1 + 100

                    ' Uses the same code order as the sum check, so the offset added to k1 is the
                    ' pattern code of this triple.
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 1 And TB(k1 + 1) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 0 And TB(k1 + 2) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 2 And TB(k1 + 3) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 1 And TB(k1 + 4) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 0 And TB(k1 + 5) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 2 And TB(k1 + 6) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 1 And TB(k1 + 7) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 0 And TB(k1 + 8) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 2 And TB(k1 + 9) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 1 And TB(k1 + 10) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 0 And TB(k1 + 11) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 2 And TB(k1 + 12) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 1 And TB(k1 + 13) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 0 And TB(k1 + 14) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 2 And TB(k1 + 15) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 1 And TB(k1 + 16) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 0 And TB(k1 + 17) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 2 And TB(k1 + 18) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 1 And TB(k1 + 19) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 0 And TB(k1 + 20) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And Tippreihen(a, g + 2) = 2 And TB(k1 + 21) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 1 And TB(k1 + 22) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 0 And TB(k1 + 23) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And Tippreihen(a, g + 2) = 2 And TB(k1 + 24) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 1 And TB(k1 + 25) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 0 And TB(k1 + 26) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And Tippreihen(a, g + 2) = 2 And TB(k1 + 27) = True Then
                        z0 = z0 + 1
                    End If

                    ' Same four triples as the sum check, at columns 1-12.
                    g = g + 3
                Loop Until g > 10

                ' One flagged pattern in any triple is enough to reject the row; how many triples
                ' matched does not matter.
                If z0 > 0 Then
                    k = k + 1
                End If

            End If


            '2er Block
            If CheckBox2.Checked = True Then
                ' Reuses z1 for the sum of the pair codes.
                z1 = 0
                ' g takes the values 1, 3, 5, 7, 9 and 11, giving six pairs from columns 1-2 to
                ' 11-12.
                g = 1
                Do
                    ' The pair code is 3·rank(first) + rank(second) + 1 with the same ranks as
                    ' above, so 1,1 gives 1, 0,0 gives 5 and 2,2 gives 9.
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 Then
                        z1 = z1 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 Then
                        z1 = z1 + 2
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 Then
                        z1 = z1 + 3
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 Then
                        z1 = z1 + 4
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 Then
                        z1 = z1 + 5
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 Then
                        z1 = z1 + 6
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 Then
                        z1 = z1 + 7
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 Then
                        z1 = z1 + 8
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 Then
                        z1 = z1 + 9
                    End If
                    g = g + 2
                Loop Until g > 11

                ' Six codes sum to 6 through 54; for example, pairs 1,1 0,0 2,2 1,0 0,2 2,1 give 1
                ' + 5 + 9 + 2 + 6 + 7 = 30, and the row is rejected only below NumericUpDown3 or
                ' above NumericUpDown4.
                If z1 < NumericUpDown3.Value Or z1 > NumericUpDown4.Value Then
                    k = k + 1
                End If

                'Invers
                If CheckBox11.Checked = True And z1 = NumericUpDown28.Value Then
                    ' Rejects on an exact sum, even when that sum lies inside the allowed range;
                    ' this test and the next both add to k independently of the range test.
                    k = k + 1
                End If

                'Trend
                If CheckBox10.Checked = True And z1 = NumericUpDown22.Value Then
                    ' Same exact-match test as above, with CheckBox10 and NumericUpDown22.
                    k = k + 1
                End If
            End If

            '2er Block mit Trendball
            If CheckBox4.Checked = True Then
                ' Pair n uses k1 = 490 + 10*n, so the flag for a pattern is TB(490 + 10*n + code),
                ' the Tags 501 to 559 of the boxes. They do not overlap the 101 to 427 range of the
                ' 3er trendball. Both checks can share TB.
                z0 = 0
                k1 = 490
                g = 1
                Do
                    k1 = k1 + 10

                    ' Example: a third pair (columns 5-6) of 2,0 has code 8, and k1 for it is 520,
                    ' so TB(528) decides.
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And TB(k1 + 1) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And TB(k1 + 2) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And TB(k1 + 3) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And TB(k1 + 4) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And TB(k1 + 5) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And TB(k1 + 6) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And TB(k1 + 7) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And TB(k1 + 8) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And TB(k1 + 9) = True Then
                        z0 = z0 + 1
                    End If
                    g = g + 2
                Loop Until g > 11

                ' Like the triple trendball check, a single flagged pair rejects the row.
                If z0 > 0 Then
                    k = k + 1
                End If


            End If


            '2er Block + Partner
            If CheckBox5.Checked = True Then
                z0 = 0
                k1 = 0
                ' Clears counters 1 to 9 before counting; without this, counts from the previous
                ' row or values left by the position sums in a1(1) and a1(2) would be added in.
                g = 1
                Do
                    a1(g) = 0
                    g = g + 1
                Loop Until g > 9

                ' Walks the same six pairs as the pair sum check, columns 1-2 through 11-12.
                g = 1
                Do
                    ' Each pair adds one to the counter of its own code, so the nine counters
                    ' together hold at most six.
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 Then
                        a1(1) += 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 Then
                        a1(2) += 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 Then
                        a1(3) += 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 Then
                        a1(4) += 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 Then
                        a1(5) += 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 Then
                        a1(6) += 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 Then
                        a1(7) += 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 Then
                        a1(8) += 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 Then
                        a1(9) += 1
                    End If

                    g = g + 2
                Loop Until g > 11

                ' A count equal to the limit is allowed; for example, three pairs of 1,1 with
                ' NumericUpDown5 at 2 reject the row, and each pattern over its limit adds its own
                ' one to k.
                If a1(1) > NumericUpDown5.Value Then
                    k = k + 1
                End If

                If a1(2) > NumericUpDown6.Value Then
                    k = k + 1
                End If

                If a1(3) > NumericUpDown7.Value Then
                    k = k + 1
                End If

                If a1(4) > NumericUpDown8.Value Then
                    k = k + 1
                End If

                If a1(5) > NumericUpDown9.Value Then
                    k = k + 1
                End If

                If a1(6) > NumericUpDown10.Value Then
                    k = k + 1
                End If

                If a1(7) > NumericUpDown11.Value Then
                    k = k + 1
                End If

                If a1(8) > NumericUpDown12.Value Then
                    k = k + 1
                End If

                If a1(9) > NumericUpDown13.Value Then
                    k = k + 1
                End If
            End If


            '2er Block oder 3er Block Verteilung ab 1
            If CheckBox7.Checked = True Then
                ' Reuses z1 for the shifted pair sum.
                z1 = 0
                ' Starting at column 2 shifts the pairs to 2-3, 4-5 up to 12-13, so column 1 is
                ' not read and column 13 is.
                g = 2
                Do
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 Then
                        z1 = z1 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 Then
                        z1 = z1 + 2
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 Then
                        z1 = z1 + 3
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 Then
                        z1 = z1 + 4
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 Then
                        z1 = z1 + 5
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 Then
                        z1 = z1 + 6
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 Then
                        z1 = z1 + 7
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 Then
                        z1 = z1 + 8
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 Then
                        z1 = z1 + 9
                    End If

                    g = g + 2
                Loop Until g > 12

                ' Uses the same codes and the same 6-to-54 range of sums as the unshifted pairs,
                ' but with its own limits NumericUpDown2_3 and NumericUpDown2_4.
                If z1 < NumericUpDown2_3.Value Or z1 > NumericUpDown2_4.Value Then
                    k = k + 1
                End If

                'Invers
                If CheckBox12.Checked = True And z1 = NumericUpDown30.Value Then
                    ' Exact-match rejection for the shifted sum, using NumericUpDown30.
                    k = k + 1
                End If

                'Trend
                If CheckBox13.Checked = True And z1 = NumericUpDown32.Value Then
                    ' Exact-match rejection for the shifted sum, using NumericUpDown32.
                    k = k + 1
                End If
            End If

            '2er Block + Trendball ab 1
            If CheckBox8.Checked = True Then
                z0 = 0
                k1 = 490
                ' The shifted pairs take their flags from TB2_, not TB. Pair n uses TB2_(490 + 10*n
                ' + code), the Tags 501 to 559. All nine indices are read every pass, because And
                ' does not short-circuit.
                g = 2
                Do
                    k1 = k1 + 10

                    ' Example: a first shifted pair (columns 2-3) of 1,2 has code 3, and k1 for it
                    ' is 500, so TB2_(503) decides.
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 And TB2_(k1 + 1) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 And TB2_(k1 + 2) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 And TB2_(k1 + 3) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 And TB2_(k1 + 4) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 And TB2_(k1 + 5) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 And TB2_(k1 + 6) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 And TB2_(k1 + 7) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 And TB2_(k1 + 8) = True Then
                        z0 = z0 + 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 And TB2_(k1 + 9) = True Then
                        z0 = z0 + 1
                    End If
                    g = g + 2
                Loop Until g > 12

                ' Any flagged shifted pair rejects the row.
                If z0 > 0 Then
                    k = k + 1
                End If


            End If


            '2er Block + Partner ab 1
            If CheckBox9.Checked = True Then
                z0 = 0
                k1 = 0
                ' Clears the nine counters again, because the unshifted partner check may have
                ' filled them for this same row.
                g = 1
                Do
                    a1(g) = 0
                    g = g + 1
                Loop Until g > 9

                ' Counts pattern codes over the shifted pairs 2-3 through 12-13.
                g = 2
                Do
                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 1 Then
                        a1(1) += 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 0 Then
                        a1(2) += 1
                    End If

                    If Tippreihen(a, g) = 1 And Tippreihen(a, g + 1) = 2 Then
                        a1(3) += 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 1 Then
                        a1(4) += 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 0 Then
                        a1(5) += 1
                    End If

                    If Tippreihen(a, g) = 0 And Tippreihen(a, g + 1) = 2 Then
                        a1(6) += 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 1 Then
                        a1(7) += 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 0 Then
                        a1(8) += 1
                    End If

                    If Tippreihen(a, g) = 2 And Tippreihen(a, g + 1) = 2 Then
                        a1(9) += 1
                    End If

                    g = g + 2
                Loop Until g > 12

                ' Same rule as the unshifted partner limits, with NumericUpDown2_5 through
                ' NumericUpDown2_13; equal counts pass.
                If a1(1) > NumericUpDown2_5.Value Then
                    k = k + 1
                End If

                If a1(2) > NumericUpDown2_6.Value Then
                    k = k + 1
                End If

                If a1(3) > NumericUpDown2_7.Value Then
                    k = k + 1
                End If

                If a1(4) > NumericUpDown2_8.Value Then
                    k = k + 1
                End If

                If a1(5) > NumericUpDown2_9.Value Then
                    k = k + 1
                End If

                If a1(6) > NumericUpDown2_10.Value Then
                    k = k + 1
                End If

                If a1(7) > NumericUpDown2_11.Value Then
                    k = k + 1
                End If

                If a1(8) > NumericUpDown2_12.Value Then
                    k = k + 1
                End If

                If a1(9) > NumericUpDown2_13.Value Then
                    k = k + 1
                End If
            End If

            '1er,2er Summenübersicht
            If CheckBox6.Checked = True Then
                ' Resets only slots 0 to 2, because this check uses no others; the partner checks
                ' may have left counts in a1(1) and a1(2).
                a1(1) = 0
                a1(0) = 0
                a1(2) = 0
                ' Adds the column number, not 1, for each value; for example, with 1s at columns
                ' 1, 4 and 5, a1(1) becomes 10.
                For g = 1 To SystemZahl
                    'Anzahl 1
                    If Tippreihen(a, g) = 1 Then
                        a1(1) += g

                    End If

                    'Anzahl 0
                    If Tippreihen(a, g) = 0 Then
                        ' When every column from 1 to SystemZahl holds 0, 1 or 2, the three sums
                        ' add up to SystemZahl·(SystemZahl+1)/2, which is 91 for 13 columns, so
                        ' each paired sum below equals that total minus the third sum.
                        a1(0) += g

                    End If

                    'Anzahl 2
                    If Tippreihen(a, g) = 2 Then
                        a1(2) += g

                    End If

                Next

                ' All six range tests include both limits, and each failure adds its own one to k.
                If a1(1) < NumericUpDown14.Value Or a1(1) > NumericUpDown15.Value Then
                    k = k + 1

                End If

                If a1(0) < NumericUpDown16.Value Or a1(0) > NumericUpDown17.Value Then
                    k = k + 1

                End If

                If a1(2) < NumericUpDown18.Value Or a1(2) > NumericUpDown19.Value Then
                    k = k + 1


                End If

                ' Example: with 13 columns all holding 0, 1 or 2 and a1(2) = 30, this pair sum is
                ' 91 − 30 = 61.
                If a1(1) + a1(0) < NumericUpDown20.Value Or a1(1) + a1(0) > NumericUpDown21.Value Then
                    k = k + 1

                End If


                ' Tests the 1 and 2 positions together, against NumericUpDown24 and
                ' NumericUpDown25.
                If a1(1) + a1(2) < NumericUpDown24.Value Or a1(1) + a1(2) > NumericUpDown25.Value Then
                    k = k + 1
                End If


                ' Tests the 0 and 2 positions together, against NumericUpDown26 and
                ' NumericUpDown27.
                If a1(0) + a1(2) < NumericUpDown26.Value Or a1(0) + a1(2) > NumericUpDown27.Value Then
                    k = k + 1

                End If

            End If


            ' A row is kept only when no enabled check failed; with no check box ticked, every row
            ' is kept.
            If k = 0 Then

                h += 1
                ' Copies a fixed 15 columns whatever SystemZahl is, so both arrays need a column
                ' 15.
                Tippreihen2(h, 1) = Tippreihen(a, 1)
                Tippreihen2(h, 2) = Tippreihen(a, 2)
                Tippreihen2(h, 3) = Tippreihen(a, 3)
                Tippreihen2(h, 4) = Tippreihen(a, 4)
                Tippreihen2(h, 5) = Tippreihen(a, 5)
                Tippreihen2(h, 6) = Tippreihen(a, 6)
                Tippreihen2(h, 7) = Tippreihen(a, 7)
                Tippreihen2(h, 8) = Tippreihen(a, 8)
                Tippreihen2(h, 9) = Tippreihen(a, 9)
                Tippreihen2(h, 10) = Tippreihen(a, 10)
                Tippreihen2(h, 11) = Tippreihen(a, 11)
                Tippreihen2(h, 12) = Tippreihen(a, 12)
                Tippreihen2(h, 13) = Tippreihen(a, 13)
                Tippreihen2(h, 14) = Tippreihen(a, 14)
                Tippreihen2(h, 15) = Tippreihen(a, 15)


                'Anzeige
                If h <= Boxgrenze Then
                    ' Only the first Boxgrenze kept rows are listed, but every kept row is still
                    ' copied and counted in h.
                    ztextsum = ""
                    For g = 1 To SystemZahl
                        ' The text holds the first SystemZahl values, each followed by one space,
                        ' including a trailing space after the last.
                        ztext1 = Tippreihen2(h, g).ToString
                        ztextsum = ztextsum & ztext1 & " "
                    Next
                    ListBox2.Items.Add(ztextsum)
                End If

            End If
        Next
        ' h now equals the number of rows copied into Tippreihen2.
        AnzahlReihen2 = h
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString
        ' Restores the cursor before the registration test, so that test runs under the default
        ' cursor.
        Cursor.Current = Cursors.Default

        'registriert auf 5 Tipps progammierung
        If registriert_CB(4) = False Then
            ' Runs after TBAnzahlReihen2 already shows h, so that text keeps the number while
            ' AnzahlReihen2 becomes 0; the rows in Tippreihen2 and ListBox2 are left as they are,
            ' and TextBox353 is made visible.
            AnzahlReihen2 = 0
            TextBox353.Visible = True
        End If
    End Sub

End Class
