' Counts how often each value (0, 1 or 2) appears at each of 13 positions across the rows in
' Tippreihen, and charts those counts. Button4 must run first: it fills ze with counts for single
' positions, zp for position pairs and zd for position triples. Button2, Button3 and Button8 chart
' those counts in enumeration order. Button6, Button5 and Button7 instead copy the counts into
' z2z/qsta2z, sort them ascending and chart the sorted list. Anzeige, min and max record the
' active view and its window so HScrollBar1_Scroll can redraw any stretch of it, and Button1 saves
' the current z2z order to a text file.
Option Strict On

Option Explicit On

Public Class Kombinationen

    ''' <summary>
    ''' Start of the current chart window as a 1-based running index, inclusive. It is set by each
    ''' view handler and by HScrollBar1_Scroll, and read when deciding which entries become points.
    ''' </summary>
    Dim min As Int32
    ''' <summary>
    ''' Inclusive end of the current window; with min it decides which running indices are added as
    ''' points.
    ''' </summary>
    Dim max As Int32
    ''' <summary>
    ''' Count per position 1..13 and value 0..2 of how many rows hold that value at that position.
    ''' Index 0 of the first dimension is never written. Filled by Button4.
    ''' </summary>
    Dim ze(13, 2) As Int32
    ''' <summary>
    ''' Pair counts indexed (first position, its value, second position, its value) with first &lt;
    ''' second. The first index therefore runs 1..12 and the third 2..13.
    ''' </summary>
    Dim zp(12, 2, 13, 2) As Int32
    ''' <summary>
    ''' Triple counts indexed (position, value) three times with strictly increasing positions. The
    ''' positions run 1..11, 2..12 and 3..13.
    ''' </summary>
    Dim zd(11, 2, 12, 2, 13, 2) As Int32

    ''' <summary>
    ''' Name of the active view. HScrollBar1_Scroll compares it with the six literals set by the
    ''' view handlers. Any other value, including Nothing before a view was chosen, leaves the chart
    ''' without points after a scroll.
    ''' </summary>
    Dim Anzeige As String
    'für FavoitenH,PaareH,DreierH
    Dim z2z(10000) As String
    ''' <summary>
    ''' Counts paired with z2z by index. The sorts swap both arrays together, so a label and its
    ''' count stay at the same index.
    ''' </summary>
    Dim qsta2z(10000) As Int32

    ''' <summary>
    ''' Shows the single-position counts in enumeration order. 13 positions times 3 values gives 39
    ''' columns, and min=1, max=39 let all of them be added at once.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    
        Dim sz As Int32

        Dim reiH(19) As Int32
        Dim rei(13, 2) As Int32


        Cursor.Current = Cursors.WaitCursor
        Anzeige = "Favoriten"
        ' The scroll range matches the 39 single-position entries.
        Me.HScrollBar1.Maximum = 13 * 3

        ' Removes every series, so this view starts from one fresh series that the sorted views
        ' and the scroll handler later reach as Series(0).
        Chart2.Series.Clear()

        Dim s As Dundas.Charting.WinControl.Series
        s = Chart2.Series.Add("Beste Favoriten")
        s.ChartArea = "Default"
        s.ChartType = "Column"
        s.BorderWidth = 1

        Chart2.ChartAreas("Default").AxisX.Interval = 1

        min = 1
        max = 39

        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max

        sz = 0
        ' Points are added in the order 1/0, 1/1, 1/2, 2/0 and so on, so point k belongs to
        ' running index k + 1.
        For sp1 = 1 To 13
            For sp2 = 0 To 2
                sz = sz + 1
                s.Points.AddXY(CStr(sp1) + "/" + CStr(sp2), ze(sp1, sp2))

            Next
        Next
        ' The second pass walks the same order, so Points(sz - 1) is the point the first pass
        ' added for this combination.
        sz = 0
        For sp1 = 1 To 13
            For sp2 = 0 To 2
                sz = sz + 1
                s.Points(sz - 1).ToolTip = "Die 1er Kombination :" + CStr(sp1) + "/" + CStr(sp2) + " ist " + CStr(ze(sp1, sp2)) + " mal vorhanden."
            Next
        Next
        Chart2.ResetAutoValues()
        Chart2.Title = "Beste Favoriten"

     
        Cursor.Current = Cursors.Default


    End Sub

    ''' <summary>
    ''' Redraws a window of up to 21 entries starting at the scroll value. For Value 5, min=5 and
    ''' max=25, and only entries with running index 5..25 are added. Each branch repeats its view's
    ''' enumeration to reproduce the running index sz. A second pass then sets tooltips by mapping
    ''' sz to its position within the window.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32
        Dim sp4 As Int32
        Dim sp5 As Int32
        Dim sp6 As Int32
        Dim sz As Int32

        min = HScrollBar1.Value

        ' The window is inclusive at both ends, so it holds 21 entries, one more than the 20 the
        ' view handlers show at first.
        max = min + 20

        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max


        ' Needs a series at index 0. Dropping the old points makes this window's first added point
        ' index 0, which the tooltip passes below rely on.
        Chart2.Series(0).Points.Clear()

        ' Single-position view: 39 entries, so windows starting past 19 hold fewer than 21 points.
        If Anzeige = "Favoriten" Then


            sz = 0
            For sp1 = 1 To 13
                For sp2 = 0 To 2
                    sz = sz + 1
                    If sz >= min And sz <= max Then
                        Chart2.Series(0).Points.AddXY(CStr(sp1) + "/" + CStr(sp2), ze(sp1, sp2))
                    End If
                Next
            Next
            sz = 0
            For sp1 = 1 To 13
                For sp2 = 0 To 2
                    sz = sz + 1
                    If sz >= min And sz <= max Then
                        ' sz - min turns the running index into the point's position in this
                        ' window. With min=5, entry 5 is point 0 and entry 25 is point 20.
                        Chart2.Series(0).Points(sz - min).ToolTip = "Die 1er Kombination :" + CStr(sp1) + "/" + CStr(sp2) + " ist " + CStr(ze(sp1, sp2)) + " mal vorhanden."
                    End If
                Next
            Next
        End If
        ' Pairs of positions p1 < p2 with a value at each: 9 value pairs per position pair and 78
        ' position pairs give 702 entries.
        If Anzeige = "PaareS" Then

            sz = 0
            For sp1 = 1 To 12
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 13
                        For sp4 = 0 To 2
                            sz = sz + 1
                            If sz >= min And sz <= max Then
                                Chart2.Series(0).Points.AddXY(CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4), zp(sp1, sp2, sp3, sp4))
                            End If
                        Next
                    Next
                Next
            Next
            ' Starting at 1 puts sz one ahead of the first pass's counter, so sz - min - 1 is the
            ' window position. The test sz > min And sz <= max then covers running indices min
            ' through max - 1.
            sz = 1 ' wegen Namen
            For sp1 = 1 To 12
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 13
                        For sp4 = 0 To 2
                            sz = sz + 1
                            If sz > min And sz <= max Then
                                Chart2.Series(0).Points(sz - min - 1).ToolTip = "Die 2er Kombination :" + CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4) + " ist " + CStr(zp(sp1, sp2, sp3, sp4)) + " mal vorhanden."
                            End If
                        Next
                    Next
                Next
            Next
        End If
        ' Triples p1 < p2 < p3 with three values each: 286 position triples times 27 value triples
        ' give 7722 entries, the scroll maximum set in Button8 and Button7.
        If Anzeige = "DreierS" Then
            sz = 0
            For sp1 = 1 To 11
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 12
                        For sp4 = 0 To 2
                            For sp5 = sp3 + 1 To 13
                                For sp6 = 0 To 2
                                    sz = sz + 1
                                    If sz >= min And sz <= max Then
                                        Chart2.Series(0).Points.AddXY(CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4) + "-" + CStr(sp5) + "/" + CStr(sp6), zd(sp1, sp2, sp3, sp4, sp5, sp6))
                                    End If
                                Next
                            Next
                        Next
                    Next
                Next
            Next
            ' Same one-ahead counter and index offset as in the pair branch.
            sz = 1 ' wegen Namen
            For sp1 = 1 To 11
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 12
                        For sp4 = 0 To 2
                            For sp5 = sp3 + 1 To 13
                                For sp6 = 0 To 2
                                    sz = sz + 1
                                    If sz > min And sz <= max Then
                                        Chart2.Series(0).Points(sz - min - 1).ToolTip = "Die 3er Kombination :" + CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4) + "-" + CStr(sp5) + "/" + CStr(sp6) + " ist " + CStr(zd(sp1, sp2, sp3, sp4, sp5, sp6)) + " mal vorhanden."
                                    End If
                                Next
                            Next
                        Next
                    Next
                Next
            Next
        End If

        ' The sorted views read labels and counts straight from z2z/qsta2z by sz. The nested loops
        ' only drive sz over the same count as the view's enumeration, here 39.
        If Anzeige = "FavoritenH" Then
            sz = 0
            For sp1 = 1 To 13
                For sp2 = 0 To 2
                    sz = sz + 1
                    If sz >= min And sz <= max Then
                        Chart2.Series(0).Points.AddXY(z2z(sz), qsta2z(sz))
                    End If
                Next
            Next
            sz = 0
            For sp1 = 1 To 13
                For sp2 = 0 To 2
                    sz = sz + 1
                    If sz >= min And sz <= max Then
                        Chart2.Series(0).Points(sz - min).ToolTip = "Nummer: " + z2z(sz) + " Wert:" + CStr(qsta2z(sz)) + "  -" + CStr(sz)
                    End If
                Next
            Next
        End If

        ' Sorted pair view: sz runs 1..702 over the sorted arrays.
        If Anzeige = "PaareH" Then
            sz = 0
            For sp1 = 1 To 12
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 13
                        For sp4 = 0 To 2
                            sz = sz + 1
                            If sz >= min And sz <= max Then
                                Chart2.Series(0).Points.AddXY(z2z(sz), qsta2z(sz))
                            End If
                        Next
                    Next
                Next
            Next
            sz = 0
            For sp1 = 1 To 12
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 13
                        For sp4 = 0 To 2
                            sz = sz + 1
                            If sz >= min And sz <= max Then
                                Chart2.Series(0).Points(sz - min).ToolTip = "Nummer: " + z2z(sz) + " Wert:" + CStr(qsta2z(sz)) + "  -" + CStr(sz)
                            End If
                        Next
                    Next
                Next
            Next
        End If
        ' Sorted triple view: sz runs 1..7722 over the sorted arrays.
        If Anzeige = "DreierH" Then
            sz = 0
            For sp1 = 1 To 11
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 12
                        For sp4 = 0 To 2
                            For sp5 = sp3 + 1 To 13
                                For sp6 = 0 To 2
                                    sz = sz + 1
                                    If sz >= min And sz <= max Then
                                        Chart2.Series(0).Points.AddXY(z2z(sz), qsta2z(sz))
                                    End If
                                Next
                            Next
                        Next
                    Next
                Next
            Next
            sz = 0
            For sp1 = 1 To 11
                For sp2 = 0 To 2
                    For sp3 = sp1 + 1 To 12
                        For sp4 = 0 To 2
                            For sp5 = sp3 + 1 To 13
                                For sp6 = 0 To 2
                                    sz = sz + 1
                                    If sz >= min And sz <= max Then
                                        Chart2.Series(0).Points(sz - min).ToolTip = "Nummer: " + z2z(sz) + " Wert:" + CStr(qsta2z(sz)) + "  -" + CStr(sz)
                                    End If
                                Next
                            Next
                        Next
                    Next
                Next
            Next
        End If


        Chart2.ResetAutoValues()


    End Sub

    ''' <summary>
    ''' Shows pair counts in enumeration order in a fresh series, the first 20 of 702; later windows
    ''' come from HScrollBar1_Scroll.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32
        Dim sp4 As Int32
        Dim sz As Int32

        Dim rei(12, 2, 13, 2) As Int32


        Cursor.Current = Cursors.WaitCursor
        ' 78 position pairs (12 + 11 + ... + 1) times 9 value pairs = 702.
        Me.HScrollBar1.Maximum = 702
        Anzeige = "PaareS"
        Chart2.Series.Clear()
        Dim s As Dundas.Charting.WinControl.Series
        s = Chart2.Series.Add("Beste Paare")
        s.ChartArea = "Default"
        s.ChartType = "Column"
        s.BorderWidth = 1
        Chart2.ChartAreas("Default").AxisX.Interval = 1

        min = 1
        max = 20

        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max
   
        ' The first pass walks all 702 combinations but adds only running indices 1..20.
        sz = 0
        For sp1 = 1 To 12
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 13
                    For sp4 = 0 To 2
                        sz = sz + 1
                        If sz >= min And sz <= max Then
                            s.Points.AddXY(CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4), zp(sp1, sp2, sp3, sp4))
                        End If
                    Next
                Next
            Next
        Next
        sz = 0
        For sp1 = 1 To 12
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 13
                    For sp4 = 0 To 2
                        sz = sz + 1
                        ' With min=1, Points(sz - 1) exists exactly for the 20 entries the first
                        ' pass added.
                        If sz >= min And sz <= max Then
                            s.Points(sz - 1).ToolTip = "Die 2er Kombination :" + CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4) + " ist " + CStr(zp(sp1, sp2, sp3, sp4)) + " mal vorhanden."
                        End If
                    Next
                Next
            Next
        Next
        Chart2.ResetAutoValues()
        Chart2.Title = "Beste Paare"


        Cursor.Current = Cursors.Default
 

    End Sub

    ''' <summary>
    ''' Rebuilds all three count tables from the rows in Tippreihen. Each row adds one to 13 single
    ''' cells, 78 pair cells and 286 triple cells. The views only read these tables, so they show
    ''' zero or earlier counts until this handler runs.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32


        ' With no rows the handler warns and returns before the buttons or tables are touched, so
        ' earlier counts are kept.
        If AnzahlReihen < 1 Then
            MessageBox.Show("kein System zur Berechnunge vorhanden!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        If AnzahlReihen < 1 Then
            Exit Sub
        End If

        ' Enables the six view buttons once counts exist; Button1 is not changed here.
        Button2.Enabled = True
        Button3.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True

        Cursor.Current = Cursors.WaitCursor

        ' ReDim without Preserve allocates zeroed arrays, so a repeated run counts from zero
        ' instead of adding to the earlier totals.
        ReDim ze(13, 2) : ReDim zp(12, 2, 13, 2) : ReDim zd(11, 2, 12, 2, 13, 2)
        ' Tippreihen(row, position) is used as an array index, so each value must be 0, 1 or 2;
        ' rows run 1..AnzahlReihen and positions 1..13. Example: a row with value 2 at position 4
        ' adds one to ze(4, 2).
        For sp = 1 To AnzahlReihen

            For sp1 = 1 To 13
                ze(sp1, Tippreihen(sp, sp1)) = ze(sp1, Tippreihen(sp, sp1)) + 1
            Next
        Next
        For sp = 1 To AnzahlReihen

            ' sp2 starts at sp1 + 1, so each unordered position pair is counted once with the
            ' lower position first. Values 1 at position 3 and 0 at position 7 increment zp(3, 1,
            ' 7, 0).
            For sp1 = 1 To 12
                For sp2 = sp1 + 1 To 13
                    zp(sp1, Tippreihen(sp, sp1), sp2, Tippreihen(sp, sp2)) = zp(sp1, Tippreihen(sp, sp1), sp2, Tippreihen(sp, sp2)) + 1

                Next
            Next
        Next
        For sp = 1 To AnzahlReihen

            ' Three increasing positions per triple: values 0, 2, 1 at positions 1, 5, 13
            ' increment zd(1, 0, 5, 2, 13, 1).
            For sp1 = 1 To 11
                For sp2 = sp1 + 1 To 12
                    For sp3 = sp2 + 1 To 13
                        zd(sp1, Tippreihen(sp, sp1), sp2, Tippreihen(sp, sp2), sp3, Tippreihen(sp, sp3)) = zd(sp1, Tippreihen(sp, sp1), sp2, Tippreihen(sp, sp2), sp3, Tippreihen(sp, sp3)) + 1
                    Next
                Next
            Next
        Next
        TextBox3.Text = "System mit " + AnzahlReihen.ToString + " berechnet"


        Cursor.Current = Cursors.Default
  
    End Sub

    ''' <summary>
    ''' Sorts all 702 pair counts ascending and shows the first 20 of the sorted list, so the pairs
    ''' with the lowest counts come first.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32
        Dim sp4 As Int32

        Dim sp7 As Int32
        Dim sp8 As Int32
        Dim sp9 As Int32
        Dim sp10 As Int32
        Dim sz As Int32



        Dim s As String

        Dim ze2(13, 2, 13, 2) As String
        Dim zp2(13, 2, 13, 2) As Int32
        Dim zp2wert(6) As Int32
        Dim Arr(90) As Int32
        Dim tmp As Int32
        Dim tmp1 As String

        Cursor.Current = Cursors.WaitCursor
        Me.HScrollBar1.Maximum = 702

        Anzeige = "PaareH"

        min = 1
        max = 20

        ' Puts the thumb back at the start so the next scroll continues from the first window of
        ' this list.
        HScrollBar1.Value = 1

        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max

        ' Relies on Chart2 already having a series at index 0. Only its points are replaced, so
        ' its name and the chart title stay as the previous view left them.
        Chart2.Series(0).Points.Clear()


        sz = 0
        For sp1 = 1 To 12
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 13
                    For sp4 = 0 To 2
                        sz = sz + 1
                        qsta2z(sz) = zp(sp1, sp2, sp3, sp4)
                        ' Labels here use '_' between positions, unlike the '-' of the unsorted
                        ' views, because the tooltip pass below splits on '_' and then '/'.
                        z2z(sz) = CStr(sp1) + "/" + CStr(sp2) + "_" + CStr(sp3) + "/" + CStr(sp4)
                    Next
                Next
            Next
        Next
        ' Reports how many entries were filled, 702.
        TextBox2.Text = CStr(sz)
        ' Bubble sort: sz - 1 passes of adjacent swaps over indices 1..sz, ascending by count. The
        ' strict < leaves equal counts in enumeration order. Labels swap with their counts so each
        ' index keeps a matching label and count. Example: counts 3, 1 become 1, 3, and their
        ' labels move with them.
        For sp1 = 2 To sz
            For sp2 = 2 To sz
                If qsta2z(sp2) < qsta2z(sp2 - 1) Then
                    tmp = qsta2z(sp2)
                    qsta2z(sp2) = qsta2z(sp2 - 1)
                    qsta2z(sp2 - 1) = tmp
                    tmp1 = z2z(sp2)
                    z2z(sp2) = z2z(sp2 - 1)
                    z2z(sp2 - 1) = tmp1
                End If
            Next
        Next
        sz = 0
        For sp1 = 1 To 12
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 13
                    For sp4 = 0 To 2
                        sz = sz + 1
                        If sz >= min And sz <= max Then
                            Chart2.Series(0).Points.AddXY(z2z(sz), qsta2z(sz))
                        End If
                    Next
                Next
            Next
        Next
        sz = 0
        For sp1 = 1 To 12
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 13
                    For sp4 = 0 To 2
                        sz = sz + 1
                        ' Parses the sorted label back into its four indices, so '4/2_9/0' gives
                        ' 4, 2, 9, 0, and stores the sorted rank under them in zp2.
                        s = z2z(sz)
                        Dim myArr As String()
                        Dim myArr2 As String()
                        Dim myArr3 As String()
                        myArr = Split(s, "_")
                        myArr2 = Split(myArr(0), "/")
                        sp7 = CInt(myArr2(0))
                        sp8 = CInt(myArr2(1))
                        myArr3 = Split(myArr(1), "/")
                        sp9 = CInt(myArr3(0))
                        sp10 = CInt(myArr3(1))

                        zp2(sp7, sp8, sp9, sp10) = sz
                        If sz >= min And sz <= max Then
                            ' min is 1 here, so Points(sz - 1) lines up with the 20 points just
                            ' added.
                            Chart2.Series(0).Points(sz - 1).ToolTip = "Nummer: " + z2z(sz) + " Wert:" + CStr(qsta2z(sz)) + "  -" + CStr(sz)
                        End If
                    Next
                Next
            Next
        Next
        Chart2.ResetAutoValues()


        Cursor.Current = Cursors.Default
  
    End Sub

    ''' <summary>
    ''' Same sorted view as Button5, for the 39 single-position counts.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sz As Int32


        Dim ze2(13, 2) As String
        Dim zp2(13, 2) As Int32
        Dim zp2wert(5) As Int32
        Dim Arr(90) As Int32
        Dim tmp As Int32
        Dim tmp1 As String
        Dim s As String
        Dim sa1 As Int32
        Dim sa2 As Int32


        Cursor.Current = Cursors.WaitCursor

        ' The scroll range matches the 39 single-position entries.
        Me.HScrollBar1.Maximum = 13 * 3

        Anzeige = "FavoritenH"
        min = 1
        max = 20

        HScrollBar1.Value = 1


        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max

        Chart2.Series(0).Points.Clear()

        For sp1 = 1 To 13
            For sp2 = 0 To 2
                ze2(sp1, sp2) = CStr(sp1) + "/" + CStr(sp2)
            Next
        Next
        sz = 0
        For sp1 = 1 To 13
            For sp2 = 0 To 2
                sz = sz + 1

                qsta2z(sz) = ze(sp1, sp2)
                ' The label 'position/value' is split on '/' in the tooltip pass below, so the two
                ' must stay in step.
                z2z(sz) = CStr(sp1) + "/" + CStr(sp2)
            Next
        Next
        ' Reports how many entries were filled, 39.
        TextBox4.Text = CStr(sz)
        ' Same ascending bubble sort as in Button5, here over 39 entries.
        For sp1 = 2 To sz
            For sp2 = 2 To sz
                If qsta2z(sp2) < qsta2z(sp2 - 1) Then
                    tmp = qsta2z(sp2)
                    qsta2z(sp2) = qsta2z(sp2 - 1)
                    qsta2z(sp2 - 1) = tmp
                    tmp1 = z2z(sp2)
                    z2z(sp2) = z2z(sp2 - 1)
                    z2z(sp2 - 1) = tmp1
                End If
            Next
        Next
        sz = 0
        For sp1 = 1 To 13
            For sp2 = 0 To 2
                sz = sz + 1
                If sz >= min And sz <= max Then
                    Chart2.Series(0).Points.AddXY(z2z(sz), qsta2z(sz))
                End If

            Next
        Next

        sz = 0
        For sp1 = 1 To 13
            For sp2 = 0 To 2
                sz = sz + 1
                s = z2z(sz)


                Dim myArr As String()
                myArr = Split(s, "/")

                ' Recovers the position and value from the sorted label, so '7/1' gives 7 and 1,
                ' and zp2 records that entry's sorted rank.
                sa1 = CInt(myArr(0))
                sa2 = CInt(myArr(1))

                zp2(sa1, sa2) = sz

                If sz >= min And sz <= max Then
                    Chart2.Series(0).Points(sz - 1).ToolTip = "Nummer: " + z2z(sz) + " Wert:" + CStr(qsta2z(sz)) + "  -" + CStr(sz)
                End If
            Next
        Next
        Chart2.ResetAutoValues()


        Cursor.Current = Cursors.Default


    End Sub

    ''' <summary>
    ''' Shows triple counts in enumeration order, the first 20 of 7722, in a fresh series titled for
    ''' triples.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32
        Dim sp4 As Int32
        Dim sp5 As Int32
        Dim sp6 As Int32
        Dim sz As Int32
        Anzeige = "DreierS"

        Cursor.Current = Cursors.WaitCursor

        ' 286 position triples (13 choose 3) times 27 value triples = 7722.
        Me.HScrollBar1.Maximum = 7722

        Chart2.Series.Clear()

        Dim s As Dundas.Charting.WinControl.Series
        s = Chart2.Series.Add("Beste Dreier")
        s.ChartArea = "Default"
        s.ChartType = "Column"
        s.BorderWidth = 1

        Chart2.ChartAreas("Default").AxisX.Interval = 1

        min = 1
        max = 20


        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max

        ' Walks all 7722 combinations once to add the 20 points in the window, then again for
        ' their tooltips.
        sz = 0
        For sp1 = 1 To 11
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 12
                    For sp4 = 0 To 2
                        For sp5 = sp3 + 1 To 13
                            For sp6 = 0 To 2
                                sz = sz + 1
                                If sz >= min And sz <= max Then
                                    s.Points.AddXY(CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4) + "-" + CStr(sp5) + "/" + CStr(sp6), zd(sp1, sp2, sp3, sp4, sp5, sp6))
                                End If
                            Next
                        Next
                    Next
                Next
            Next
        Next
        sz = 0
        For sp1 = 1 To 11
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 12
                    For sp4 = 0 To 2
                        For sp5 = sp3 + 1 To 13
                            For sp6 = 0 To 2
                                sz = sz + 1
                                If sz >= min And sz <= max Then
                                    s.Points(sz - 1).ToolTip = "Die 3er Kombination :" + CStr(sp1) + "/" + CStr(sp2) + "-" + CStr(sp3) + "/" + CStr(sp4) + "-" + CStr(sp5) + "/" + CStr(sp6) + " ist " + CStr(zd(sp1, sp2, sp3, sp4, sp5, sp6)) + " mal vorhanden."
                                End If
                            Next
                        Next
                    Next
                Next
            Next
        Next
        Chart2.ResetAutoValues()
        Chart2.Title = "Beste Dreier"

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sorted view of all 7722 triple counts. The bubble sort makes 7721 passes of 7721 comparisons
    ''' each, about 60 million, so this handler runs far longer than the pair or single views.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32
        Dim sp4 As Int32
        Dim sp5 As Int32
        Dim sp6 As Int32


        Dim zde2(11, 2, 12, 2, 13, 2) As String
        Dim zdw(11, 2, 12, 2, 13, 2) As Int32
        Dim zp2wert(7) As Int32
        Dim Arr(7722) As Int32
        Dim tmp As Int32
        Dim tmp1 As String
        Dim s As String
        Dim sa1 As Int32
        Dim sa2 As Int32
        Dim sa3 As Int32
        Dim sa4 As Int32
        Dim sa5 As Int32
        Dim sa6 As Int32
        Dim sz As Int32


        Cursor.Current = Cursors.WaitCursor

        ' 7722 entries, and z2z/qsta2z with 10001 slots each have room for all of them.
        Me.HScrollBar1.Maximum = 7722

        Anzeige = "DreierH"

        min = 1
        max = 20

        HScrollBar1.Value = 1

        Chart2.ChartAreas("Default").AxisX.Minimum = min
        Chart2.ChartAreas("Default").AxisX.Maximum = max

        Chart2.Series(0).Points.Clear()
        sz = 0
        For sp1 = 1 To 11
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 12
                    For sp4 = 0 To 2
                        For sp5 = sp3 + 1 To 13
                            For sp6 = 0 To 2
                                sz = sz + 1

                                qsta2z(sz) = zd(sp1, sp2, sp3, sp4, sp5, sp6)
                                ' Three 'position/value' parts joined by '_', the shape the
                                ' tooltip pass below parses.
                                z2z(sz) = CStr(sp1) + "/" + CStr(sp2) + "_" + CStr(sp3) + "/" + CStr(sp4) + "_" + CStr(sp5) + "/" + CStr(sp6)
                            Next
                        Next
                    Next
                Next
            Next
        Next
        ' Reports how many entries were filled, 7722.
        TextBox6.Text = CStr(sz)
        ' Same ascending bubble sort as in Button5, here over 7722 entries.
        For sp1 = 2 To sz
            For sp2 = 2 To sz
                If qsta2z(sp2) < qsta2z(sp2 - 1) Then
                    tmp = qsta2z(sp2)
                    qsta2z(sp2) = qsta2z(sp2 - 1)
                    qsta2z(sp2 - 1) = tmp
                    tmp1 = z2z(sp2)
                    z2z(sp2) = z2z(sp2 - 1)
                    z2z(sp2 - 1) = tmp1
                End If
            Next
        Next

        sz = 0
        For sp1 = 1 To 11
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 12
                    For sp4 = 0 To 2
                        For sp5 = sp3 + 1 To 13
                            For sp6 = 0 To 2
                                sz = sz + 1
                                If sz >= min And sz <= max Then
                                    Chart2.Series(0).Points.AddXY(z2z(sz), qsta2z(sz))
                                End If
                            Next
                        Next
                    Next
                Next
            Next
        Next
        sz = 0
        For sp1 = 1 To 11
            For sp2 = 0 To 2
                For sp3 = sp1 + 1 To 12
                    For sp4 = 0 To 2
                        For sp5 = sp3 + 1 To 13
                            For sp6 = 0 To 2
                                sz = sz + 1
                                s = z2z(sz)


                                Dim myArr As String()
                                Dim myArr2 As String()
                                Dim myArr3 As String()
                                Dim myArr4 As String()
                                ' Splits 'a/b_c/d_e/f' into three parts, then each on '/', to
                                ' recover the six indices. A label of any other shape would make
                                ' CInt or the array index fail.
                                myArr = Split(s, "_")
                                myArr2 = Split(myArr(0), "/")

                                sa1 = CInt(myArr2(0))
                                sa2 = CInt(myArr2(1))
                                myArr3 = Split(myArr(1), "/")

                                sa3 = CInt(myArr3(0))
                                sa4 = CInt(myArr3(1))
                                myArr4 = Split(myArr(2), "/")

                                sa5 = CInt(myArr4(0))
                                sa6 = CInt(myArr4(1))
                                ' Records each triple's sorted rank under its own indices.
                                zdw(sa1, sa2, sa3, sa4, sa5, sa6) = sz

                                If sz >= min And sz <= max Then
                                    ' min is 1 here, so Points(sz - 1) lines up with the 20 points
                                    ' just added.
                                    Chart2.Series(0).Points(sz - 1).ToolTip = "Nummer: " + z2z(sz) + " Wert:" + CStr(qsta2z(sz)) + "  -" + CStr(sz)
                                End If
                            Next
                        Next
                    Next
                Next
            Next
        Next
        Chart2.ResetAutoValues()


        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Writes the current z2z order as 'label,rank' lines. The triple enumeration only supplies a
    ''' counter from 1 to 7722, large enough for any view.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim sp1 As Int32
        Dim sp2 As Int32
        Dim sp3 As Int32
        Dim sp4 As Int32
        Dim sp5 As Int32
        Dim sp6 As Int32
        Dim sz As Int32


        Dim sf1 As New SaveFileDialog()

        sf1.InitialDirectory = GetPath()
        sf1.RestoreDirectory = False
        sf1.Filter = "Textdatei(*.txt)|*.txt|Alle Dateien (*.*)|*.*"

        ' ShowDialog's result is masked with DialogResult.OK (value 1). Cancel is 2, so the
        ' bitwise And is non-zero for OK and zero for Cancel.
        If (sf1.ShowDialog() And DialogResult.OK) <> 0 Then

            Cursor.Current = Cursors.WaitCursor

            ' FileMode.Create replaces an existing file of the same name.
            Dim fs As New System.IO.FileStream(sf1.FileName, System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)

            Dim file As New System.IO.StreamWriter(fs)

            ' Finally closes the writer and the stream whether the loop ends, leaves through Exit
            ' Try or throws.
            Try
                sz = 0
                ' z2z is never cleared, so after a smaller sorted view the file also holds entries
                ' a larger sorted view wrote there earlier.
                For sp1 = 1 To 11
                    For sp2 = 0 To 2
                        For sp3 = sp1 + 1 To 12
                            For sp4 = 0 To 2
                                For sp5 = sp3 + 1 To 13
                                    For sp6 = 0 To 2
                                        sz = sz + 1
                                        ' Writes "label,rank" lines in the order z2z currently holds,
                                        ' up to the first entry that no view has filled yet.
                                        If z2z(sz) Is Nothing Then Exit Try
                                        file.WriteLine(z2z(sz).ToString + "," + sz.ToString)
                                    Next
                                Next
                            Next
                        Next
                    Next
                Next

            Finally
                file.Close()
                fs.Close()
            End Try
     
        End If

        Cursor.Current = Cursors.Default
        
    End Sub
End Class
