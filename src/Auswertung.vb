''' <summary>
''' Evaluates the shared tip rows in Tippreihen. There are AnzahlReihen rows, each with SystemZahl
''' positions, and every position holds 0, 1 or 2. Each button handler clears its own list view and
''' recomputes from Tippreihen, so the handlers share no state and can run in any order or
''' repeatedly. Button1 counts how many rows share each split of 1s, 0s and 2s. Button2 counts how
''' often each value appears at each position. Button3 counts how many rows contain exactly n of
''' each value.
''' </summary>
Public Class Auswertung

    ''' <summary>
    ''' Requires every Tippreihen value to be 0, 1 or 2, because that value indexes aa. SystemZahl
    ''' must be at most 13, the upper bound of each Tippbild dimension.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim z, o As Integer
        Dim aa(2) As Integer
        Dim Tippbild(13, 13, 13) As Integer
        Dim listviewitem As New ListViewItem
        Dim nr(105) As String
        Dim sl(1600000) As String
        Dim s As String
        Dim s1 As String
        ListView1.Items.Clear()
        ' ListView sorting compares item text, which is the zero-padded row count, so ascending
        ' and descending order the list by frequency.
        If RadioButton1.Checked = True Then ListView1.Sorting = Windows.Forms.SortOrder.None

        If RadioButton2.Checked = True Then ListView1.Sorting = Windows.Forms.SortOrder.Ascending

        If RadioButton3.Checked = True Then ListView1.Sorting = Windows.Forms.SortOrder.Descending

        ' Each entry encodes one split of 13 positions as two digits for 1s, two for 0s and two
        ' for 2s; "050404" means five 1s, four 0s and four 2s. The 105 entries cover every split
        ' summing to 13, ordered by 1s descending and then 0s ascending. Rows whose counts sum to
        ' anything other than 13 are tallied but never listed.
        nr(1) = "130000"

        nr(2) = "120001"

        nr(3) = "120100"

        nr(4) = "110002"

        nr(5) = "110101"

        nr(6) = "110200"

        nr(7) = "100003"

        nr(8) = "100102"

        nr(9) = "100201"

        nr(10) = "100300"

        nr(11) = "090004"

        nr(12) = "090103"

        nr(13) = "090202"

        nr(14) = "090301"

        nr(15) = "090400"

        nr(16) = "080005"

        nr(17) = "080104"

        nr(18) = "080203"

        nr(19) = "080302"

        nr(20) = "080401"

        nr(21) = "080500"

        nr(22) = "070006"

        nr(23) = "070105"

        nr(24) = "070204"

        nr(25) = "070303"

        nr(26) = "070402"

        nr(27) = "070501"

        nr(28) = "070600"

        nr(29) = "060007"

        nr(30) = "060106"

        nr(31) = "060205"

        nr(32) = "060304"

        nr(33) = "060403"

        nr(34) = "060502"

        nr(35) = "060601"

        nr(36) = "060700"

        nr(37) = "050008"

        nr(38) = "050107"

        nr(39) = "050206"

        nr(40) = "050305"

        nr(41) = "050404"

        nr(42) = "050503"

        nr(43) = "050602"

        nr(44) = "050701"

        nr(45) = "050800"

        nr(46) = "040009"

        nr(47) = "040108"

        nr(48) = "040207"

        nr(49) = "040306"

        nr(50) = "040405"

        nr(51) = "040504"

        nr(52) = "040603"

        nr(53) = "040702"

        nr(54) = "040801"

        nr(55) = "040900"

        nr(56) = "030010"

        nr(57) = "030109"

        nr(58) = "030208"

        nr(59) = "030307"

        nr(60) = "030406"

        nr(61) = "030505"

        nr(62) = "030604"

        nr(63) = "030703"

        nr(64) = "030802"

        nr(65) = "030901"

        nr(66) = "031000"

        nr(67) = "020011"

        nr(68) = "020110"

        nr(69) = "020209"

        nr(70) = "020308"

        nr(71) = "020407"

        nr(72) = "020506"

        nr(73) = "020605"

        nr(74) = "020704"

        nr(75) = "020803"

        nr(76) = "020902"

        nr(77) = "021001"

        nr(78) = "021100"

        nr(79) = "010012"

        nr(80) = "010111"

        nr(81) = "010210"

        nr(82) = "010309"

        nr(83) = "010408"

        nr(84) = "010507"

        nr(85) = "010606"

        nr(86) = "010705"

        nr(87) = "010804"

        nr(88) = "010903"

        nr(89) = "011002"

        nr(90) = "011101"

        nr(91) = "011200"

        nr(92) = "000013"

        nr(93) = "000112"

        nr(94) = "000211"

        nr(95) = "000310"

        nr(96) = "000409"

        nr(97) = "000508"

        nr(98) = "000607"

        nr(99) = "000706"

        nr(100) = "000805"

        nr(101) = "000904"

        nr(102) = "001003"

        nr(103) = "001102"

        nr(104) = "001201"

        nr(105) = "001300"

        Cursor.Current = Cursors.Default

        For z = 1 To AnzahlReihen
            ' aa is reset for each row, and the tip value itself is the index, so aa(1) counts 1s,
            ' aa(0) counts 0s and aa(2) counts 2s.
            aa(0) = 0
            aa(1) = 0
            aa(2) = 0
            For o = 1 To SystemZahl
                aa(Tippreihen(z, o)) += 1
            Next
            ' The index order (1s, 0s, 2s) matches the digit order in nr. A row with five 1s, four
            ' 0s and four 2s increments Tippbild(5, 4, 4), which the display loop later reaches
            ' through nr(41) = "050404".
            Tippbild(aa(1), aa(0), aa(2)) += 1
            ' Builds the same six-digit key format as nr for each row in sl, whose bound allows at
            ' most 1,600,000 rows.
            s = aa(1).ToString
            If aa(1) < 10 Then s = "0" & aa(1).ToString

            s1 = aa(0).ToString
            If aa(0) < 10 Then s1 = "0" & aa(0).ToString

            Dim s2 As String = aa(2).ToString
            If aa(2) < 10 Then s2 = "0" & aa(2).ToString
            sl(z) = s & s1 & s2
        Next
        ' a counts positions in nr and is incremented before the CheckBox1 skip, so the PaleGreen
        ' banding follows table position rather than the visible row sequence.
        Dim a As Integer = 0
        For z = 1 To 105
            a += 1
            ' With CheckBox1 checked, a split that no row has is skipped by jumping to wieder at
            ' the end of the loop body.
            If CheckBox1.Checked = True And Tippbild(CInt(nr(z).Substring(0, 2)), CInt(nr(z).Substring(2, 2)), CInt(nr(z).Substring(4, 2))) = 0 Then GoTo wieder
            Dim ss As String = Tippbild(CInt(nr(z).Substring(0, 2)), CInt(nr(z).Substring(2, 2)), CInt(nr(z).Substring(4, 2))).ToString
            ' Padding counts below 10 to two digits keeps the text sort numeric for counts up to
            ' 99, so "09" sorts before "12".
            If Tippbild(CInt(nr(z).Substring(0, 2)), CInt(nr(z).Substring(2, 2)), CInt(nr(z).Substring(4, 2))) < 10 Then ss = "0" & Tippbild(CInt(nr(z).Substring(0, 2)), CInt(nr(z).Substring(2, 2)), CInt(nr(z).Substring(4, 2))).ToString
            listviewitem = New ListViewItem(ss, 0)
            If a = 2 Then
                listviewitem.BackColor = Color.PaleGreen
                a = 0
            End If
            ' The three subitems are the split's counts of 1s, 0s and 2s, cut from the nr key.
            listviewitem.SubItems.Add(nr(z).Substring(0, 2))
            listviewitem.SubItems.Add(nr(z).Substring(2, 2))
            listviewitem.SubItems.Add(nr(z).Substring(4, 2))
            ListView1.Items.Add(listviewitem)
wieder:
        Next
    End Sub

    ''' <summary>
    ''' Tallies how often each value occurs at each position across all rows, using tend(position,
    ''' value). tend allows positions up to 15, but only positions 1 to 13 are listed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, ii As Integer
        Dim tend(15, 2) As Integer
        ListView2.Items.Clear()
        For i = 1 To AnzahlReihen
            For ii = 1 To SystemZahl
                If Tippreihen(i, ii) = 1 Then tend(ii, 1) += 1
                If Tippreihen(i, ii) = 0 Then tend(ii, 0) += 1
                If Tippreihen(i, ii) = 2 Then tend(ii, 2) += 1
            Next
        Next
        Dim a As Integer = 0
        Dim listviewitem As ListViewItem
        For i = 1 To 13
            a += 1
            listviewitem = New ListViewItem(i.ToString, 0)
            ' a toggles between 1 and 2, so every second listed position is shaded PaleGreen.
            If a = 2 Then
                listviewitem.BackColor = Color.PaleGreen
                a = 0
            End If
            listviewitem.SubItems.Add(tend(i, 1).ToString)
            listviewitem.SubItems.Add(tend(i, 0).ToString)
            listviewitem.SubItems.Add(tend(i, 2).ToString)
            ListView2.Items.Add(listviewitem)
        Next
    End Sub

    ''' <summary>
    ''' For each row, counts its 1s (a), 0s (b) and 2s (c). Then tv1(n), tv2(n) and tv3(n) count the
    ''' rows having exactly n of that value. A count of 0 matches none of the If lines, so a row
    ''' consisting of thirteen 2s adds only to tv3(13). Positions 1 to 13 are always read,
    ''' regardless of SystemZahl.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim a, b, c As Integer
        Dim tv(39) As Integer
        Dim tv1(13) As Integer
        Dim tv2(13) As Integer
        Dim tv3(13) As Integer
        Dim listviewitem As ListViewItem
        ListView3.Items.Clear()
        ' tv collects per-position counts in three blocks of 13: 1s at 1–13, 0s at 14–26 and 2s at
        ' 27–39.
        For i2 = 1 To AnzahlReihen
            For i = 1 To 13
                If Tippreihen(i2, i) = 1 Then tv(i) += 1
                If Tippreihen(i2, i) = 0 Then tv(i + 13) += 1
                If Tippreihen(i2, i) = 2 Then tv(i + 26) += 1
            Next
            a = 0
            b = 0
            c = 0
            For i = 1 To 13
                If Tippreihen(i2, i) = 1 Then a += 1
                If Tippreihen(i2, i) = 0 Then b += 1
                If Tippreihen(i2, i) = 2 Then c += 1
            Next
            If a = 1 Then tv1(1) += 1
            If a = 2 Then tv1(2) += 1
            If a = 3 Then tv1(3) += 1
            If a = 4 Then tv1(4) += 1
            If a = 5 Then tv1(5) += 1
            If a = 6 Then tv1(6) += 1
            If a = 7 Then tv1(7) += 1
            If a = 8 Then tv1(8) += 1
            If a = 9 Then tv1(9) += 1
            If a = 10 Then tv1(10) += 1
            If a = 11 Then tv1(11) += 1
            If a = 12 Then tv1(12) += 1
            If a = 13 Then tv1(13) += 1

            If b = 1 Then tv2(1) += 1
            If b = 2 Then tv2(2) += 1
            If b = 3 Then tv2(3) += 1
            If b = 4 Then tv2(4) += 1
            If b = 5 Then tv2(5) += 1
            If b = 6 Then tv2(6) += 1
            If b = 7 Then tv2(7) += 1
            If b = 8 Then tv2(8) += 1
            If b = 9 Then tv2(9) += 1
            If b = 10 Then tv2(10) += 1
            If b = 11 Then tv2(11) += 1
            If b = 12 Then tv2(12) += 1
            If b = 13 Then tv2(13) += 1

            If c = 1 Then tv3(1) += 1
            If c = 2 Then tv3(2) += 1
            If c = 3 Then tv3(3) += 1
            If c = 4 Then tv3(4) += 1
            If c = 5 Then tv3(5) += 1
            If c = 6 Then tv3(6) += 1
            If c = 7 Then tv3(7) += 1
            If c = 8 Then tv3(8) += 1
            If c = 9 Then tv3(9) += 1
            If c = 10 Then tv3(10) += 1
            If c = 11 Then tv3(11) += 1
            If c = 12 Then tv3(12) += 1
            If c = 13 Then tv3(13) += 1
        Next
        listviewitem = New ListViewItem
        ' List row n shows how many tip rows contain exactly n ones, n zeros and n twos
        ' respectively.
        For i = 1 To 13
            listviewitem = New ListViewItem(i.ToString)
            listviewitem.SubItems.Add(tv1(i).ToString)
            listviewitem.SubItems.Add(tv2(i).ToString)
            listviewitem.SubItems.Add(tv3(i).ToString)
            ListView3.Items.Add(listviewitem)
        Next
    End Sub

    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.SelectedIndexChanged

    End Sub
End Class
