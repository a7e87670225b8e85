''' <summary>
''' Tallies how many tip rows have each split of the values 1, 0 and 2, and lets the user drop whole
''' splits. The load handler and the refresh click rebuild the 105 split keys in TBs. They list the
''' first rows, count each row's values into TB and store each row's own key in RTB. They then show
''' one ListView line per key with its tally. The filter button reads RTB and the checked ListView
''' lines, copying every row whose key is unchecked into Tippreihen2, so one of the other handlers
''' must have run first.
''' </summary>
Public Class Tippbild
    Dim zeile As String
    Dim i As Integer
    Dim i2 As Integer
    ''' <summary>
    ''' Per-row counts of how often the values 0, 1 and 2 appear, indexed by the value itself.
    ''' </summary>
    Dim t(2) As Integer
    ''' <summary>
    ''' Tally table indexed by (count of 1s, count of 0s, count of 2s), each 0 to 13.
    ''' </summary>
    Dim TB(13, 13, 13) As Integer
    Dim item As New ListViewItem
    ''' <summary>
    ''' Slots 1 to 105 hold the six-character split keys; slot 0 is unused.
    ''' </summary>
    Dim TBs(105) As String
    ''' <summary>
    ''' Split key of each tip row, at the same index as the row in Tippreihen.
    ''' </summary>
    Dim RTB(1600000) As String
    Dim t1 As String
    Dim t0 As String
    Dim t2 As String
    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        ' Each key is three two-digit counts in the order 1s, 0s, 2s, always summing to 13.
        ' Counting the 1s down from 13 and then the 0s up gives all C(15,2) = 105 such triples.
        ' For example, "120001" means 12 ones, no zeros and one two.
        TBs(1) = "130000"
        TBs(2) = "120001"
        TBs(3) = "120100"
        TBs(4) = "110002"
        TBs(5) = "110101"
        TBs(6) = "110200"
        TBs(7) = "100003"
        TBs(8) = "100102"
        TBs(9) = "100201"
        TBs(10) = "100300"
        TBs(11) = "090004"
        TBs(12) = "090103"
        TBs(13) = "090202"
        TBs(14) = "090301"
        TBs(15) = "090400"
        TBs(16) = "080005"
        TBs(17) = "080104"
        TBs(18) = "080203"
        TBs(19) = "080302"
        TBs(20) = "080401"
        TBs(21) = "080500"
        TBs(22) = "070006"
        TBs(23) = "070105"
        TBs(24) = "070204"
        TBs(25) = "070303"
        TBs(26) = "070402"
        TBs(27) = "070501"
        TBs(28) = "070600"
        TBs(29) = "060007"
        TBs(30) = "060106"
        TBs(31) = "060205"
        TBs(32) = "060304"
        TBs(33) = "060403"
        TBs(34) = "060502"
        TBs(35) = "060601"
        TBs(36) = "060700"
        TBs(37) = "050008"
        TBs(38) = "050107"
        TBs(39) = "050206"
        TBs(40) = "050305"
        TBs(41) = "050404"
        TBs(42) = "050503"
        TBs(43) = "050602"
        TBs(44) = "050701"
        TBs(45) = "050800"
        TBs(46) = "040009"
        TBs(47) = "040108"
        TBs(48) = "040207"
        TBs(49) = "040306"
        TBs(50) = "040405"
        TBs(51) = "040504"
        TBs(52) = "040603"
        TBs(53) = "040702"
        TBs(54) = "040801"
        TBs(55) = "040900"
        TBs(56) = "030010"
        TBs(57) = "030109"
        TBs(58) = "030208"
        TBs(59) = "030307"
        TBs(60) = "030406"
        TBs(61) = "030505"
        TBs(62) = "030604"
        TBs(63) = "030703"
        TBs(64) = "030802"
        TBs(65) = "030901"
        TBs(66) = "031000"
        TBs(67) = "020011"
        TBs(68) = "020110"
        TBs(69) = "020209"
        TBs(70) = "020308"
        TBs(71) = "020407"
        TBs(72) = "020506"
        TBs(73) = "020605"
        TBs(74) = "020704"
        TBs(75) = "020803"
        TBs(76) = "020902"
        TBs(77) = "021001"
        TBs(78) = "021100"
        TBs(79) = "010012"
        TBs(80) = "010111"
        TBs(81) = "010210"
        TBs(82) = "010309"
        TBs(83) = "010408"
        TBs(84) = "010507"
        TBs(85) = "010606"
        TBs(86) = "010705"
        TBs(87) = "010804"
        TBs(88) = "010903"
        TBs(89) = "011002"
        TBs(90) = "011101"
        TBs(91) = "011200"
        TBs(92) = "000013"
        TBs(93) = "000112"
        TBs(94) = "000211"
        TBs(95) = "000310"
        TBs(96) = "000409"
        TBs(97) = "000508"
        TBs(98) = "000607"
        TBs(99) = "000706"
        TBs(100) = "000805"
        TBs(101) = "000904"
        TBs(102) = "001003"
        TBs(103) = "001102"
        TBs(104) = "001201"
        TBs(105) = "001300"

        ' Clearing both lists and zeroing TB keeps a repeated click from doubling the tallies or
        ' appending a second set of 105 lines.
        ListBox1.Items.Clear()
        ListView1.Items.Clear()
        Array.Clear(TB, 0, TB.Length)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        For i = 1 To AnzahlReihen
            ' Only the first Boxgrenze rows are listed, but the total shown below still uses
            ' AnzahlReihen.
            If i > Boxgrenze Then Exit For
            zeile = ""
            For i2 = 1 To SystemZahl
                zeile += Tippreihen(i, i2).ToString + " "
            Next
            ListBox1.Items.Add("Nr.: " + i.ToString + " - " + zeile)
        Next
        TBAnzahlReihen.Text = "Anzahl Reihen : " + AnzahlReihen.ToString
        System.Windows.Forms.Cursor.Current = Cursors.Default
        For i = 1 To AnzahlReihen
            ' The counts must be reset per row, because t is a shared field.
            t(0) = 0 : t(1) = 0 : t(2) = 0
            For i2 = 1 To SystemZahl
                ' Each cell value is used directly as an index into t, so it has to be 0, 1 or 2.
                t(Tippreihen(i, i2)) += 1
            Next
            ' The 1s count is the first index to match the key layout in TBs.
            TB(t(1), t(0), t(2)) += 1 'Tabelle
            t1 = t(1).ToString
            ' Padding to two digits makes RTB match the TBs strings exactly. For example, 3 ones,
            ' 10 zeros and 0 twos give "03"+"10"+"00" = "031000", which is TBs(66).
            If t(1) < 10 Then t1 = "0" + t(1).ToString
            t0 = t(0).ToString
            If t(0) < 10 Then t0 = "0" + t(0).ToString
            t2 = t(2).ToString
            If t(2) < 10 Then t2 = "0" + t(2).ToString
            RTB(i) = t1 + t0 + t2
        Next


        ' i2 is reused as a toggle so that every second ListView line, starting with the second,
        ' is shaded PaleGreen.
        i2 = 0
        For i = 1 To 105
            i2 += 1
            item = New ListViewItem("", 0)
            If i2 = 2 Then
                item.BackColor = Color.PaleGreen
                i2 = 0
            End If
            ' The first subitem after the empty label column shows the 1s count, then the 0s, then
            ' the 2s, as cut from the key.
            item.SubItems.Add(TBs(i).Substring(0, 2))
            item.SubItems.Add(TBs(i).Substring(2, 2))
            item.SubItems.Add(TBs(i).Substring(4, 2))
            ' The two-digit substrings are turned into integer indices by implicit conversion, so
            ' "08" reads as 8. This gives the tally for that split.
            item.SubItems.Add(TB(TBs(i).Substring(0, 2), TBs(i).Substring(2, 2), TBs(i).Substring(4, 2)).ToString)
            ' Lines are added in TBs order, so ListView line n belongs to key TBs(n+1); the filter
            ' button depends on this pairing.
            ListView1.Items.Add(item)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim anz As Integer
        ' ReDim discards any earlier filter result before rows are copied again.
        ReDim Tippreihen2(1600000, 15)
        ListBox2.Items.Clear()
        For i = 1 To AnzahlReihen
            ' k marks whether the row's split is checked. It is reset per row because it lives
            ' outside this method.
            k = 0
            For i2 = 0 To 104
                ' All 105 lines are scanned with no early exit; one checked line whose key equals
                ' RTB(i) is enough to exclude the row.
                If ListView1.Items(i2).Checked And RTB(i) = TBs(i2 + 1) Then k = 1
            Next
            If k = 0 Then
                ' anz starts at 0, so kept rows are packed from index 1 with no gaps.
                anz += 1
                ' All 15 columns are copied whatever SystemZahl is, so the copy matches the source
                ' cell for cell.
                Tippreihen2(anz, 1) = Tippreihen(i, 1)
                Tippreihen2(anz, 2) = Tippreihen(i, 2)
                Tippreihen2(anz, 3) = Tippreihen(i, 3)
                Tippreihen2(anz, 4) = Tippreihen(i, 4)
                Tippreihen2(anz, 5) = Tippreihen(i, 5)
                Tippreihen2(anz, 6) = Tippreihen(i, 6)
                Tippreihen2(anz, 7) = Tippreihen(i, 7)
                Tippreihen2(anz, 8) = Tippreihen(i, 8)
                Tippreihen2(anz, 9) = Tippreihen(i, 9)
                Tippreihen2(anz, 10) = Tippreihen(i, 10)
                Tippreihen2(anz, 11) = Tippreihen(i, 11)
                Tippreihen2(anz, 12) = Tippreihen(i, 12)
                Tippreihen2(anz, 13) = Tippreihen(i, 13)
                Tippreihen2(anz, 14) = Tippreihen(i, 14)
                Tippreihen2(anz, 15) = Tippreihen(i, 15)
                ' Past Boxgrenze the row is still kept and counted, just not listed, which keeps
                ' ListBox2 short.
                If anz > Boxgrenze Then
                    Continue For
                End If
                zeile = ""
                For i3 = 1 To SystemZahl
                    zeile += Tippreihen2(anz, i3).ToString + " "
                Next
                ListBox2.Items.Add(zeile)
            End If
        Next
        ' The kept count is published for other code that reads Tippreihen2.
        AnzahlReihen2 = anz
        TBAnzahlReihen2.Text = "Anzahl Reihen : " + AnzahlReihen2.ToString
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub Tippbild_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no rows, the form opens with empty lists and no ListView lines, so nothing is
        ' tallied.
        If AnzahlReihen < 1 Then Exit Sub
        TBs(1) = "130000"
        TBs(2) = "120001"
        TBs(3) = "120100"
        TBs(4) = "110002"
        TBs(5) = "110101"
        TBs(6) = "110200"
        TBs(7) = "100003"
        TBs(8) = "100102"
        TBs(9) = "100201"
        TBs(10) = "100300"
        TBs(11) = "090004"
        TBs(12) = "090103"
        TBs(13) = "090202"
        TBs(14) = "090301"
        TBs(15) = "090400"
        TBs(16) = "080005"
        TBs(17) = "080104"
        TBs(18) = "080203"
        TBs(19) = "080302"
        TBs(20) = "080401"
        TBs(21) = "080500"
        TBs(22) = "070006"
        TBs(23) = "070105"
        TBs(24) = "070204"
        TBs(25) = "070303"
        TBs(26) = "070402"
        TBs(27) = "070501"
        TBs(28) = "070600"
        TBs(29) = "060007"
        TBs(30) = "060106"
        TBs(31) = "060205"
        TBs(32) = "060304"
        TBs(33) = "060403"
        TBs(34) = "060502"
        TBs(35) = "060601"
        TBs(36) = "060700"
        TBs(37) = "050008"
        TBs(38) = "050107"
        TBs(39) = "050206"
        TBs(40) = "050305"
        TBs(41) = "050404"
        TBs(42) = "050503"
        TBs(43) = "050602"
        TBs(44) = "050701"
        TBs(45) = "050800"
        TBs(46) = "040009"
        TBs(47) = "040108"
        TBs(48) = "040207"
        TBs(49) = "040306"
        TBs(50) = "040405"
        TBs(51) = "040504"
        TBs(52) = "040603"
        TBs(53) = "040702"
        TBs(54) = "040801"
        TBs(55) = "040900"
        TBs(56) = "030010"
        TBs(57) = "030109"
        TBs(58) = "030208"
        TBs(59) = "030307"
        TBs(60) = "030406"
        TBs(61) = "030505"
        TBs(62) = "030604"
        TBs(63) = "030703"
        TBs(64) = "030802"
        TBs(65) = "030901"
        TBs(66) = "031000"
        TBs(67) = "020011"
        TBs(68) = "020110"
        TBs(69) = "020209"
        TBs(70) = "020308"
        TBs(71) = "020407"
        TBs(72) = "020506"
        TBs(73) = "020605"
        TBs(74) = "020704"
        TBs(75) = "020803"
        TBs(76) = "020902"
        TBs(77) = "021001"
        TBs(78) = "021100"
        TBs(79) = "010012"
        TBs(80) = "010111"
        TBs(81) = "010210"
        TBs(82) = "010309"
        TBs(83) = "010408"
        TBs(84) = "010507"
        TBs(85) = "010606"
        TBs(86) = "010705"
        TBs(87) = "010804"
        TBs(88) = "010903"
        TBs(89) = "011002"
        TBs(90) = "011101"
        TBs(91) = "011200"
        TBs(92) = "000013"
        TBs(93) = "000112"
        TBs(94) = "000211"
        TBs(95) = "000310"
        TBs(96) = "000409"
        TBs(97) = "000508"
        TBs(98) = "000607"
        TBs(99) = "000706"
        TBs(100) = "000805"
        TBs(101) = "000904"
        TBs(102) = "001003"
        TBs(103) = "001102"
        TBs(104) = "001201"
        TBs(105) = "001300"

        ' Unlike the refresh click, ListView1 and TB are not cleared here, because this runs once
        ' when the form opens.
        ListBox1.Items.Clear()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        For i = 1 To AnzahlReihen
            If i > Boxgrenze Then Exit For
            zeile = ""
            For i2 = 1 To SystemZahl
                zeile += Tippreihen(i, i2).ToString + " "
            Next
            ListBox1.Items.Add("Nr.: " + i.ToString + " - " + zeile)
        Next
        TBAnzahlReihen.Text = "Anzahl Reihen : " + AnzahlReihen.ToString
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' The same tally as the refresh click fills TB and RTB, so the filter button works right
        ' after opening.
        For i = 1 To AnzahlReihen
            t(0) = 0 : t(1) = 0 : t(2) = 0
            For i2 = 1 To SystemZahl
                t(Tippreihen(i, i2)) += 1
            Next
            TB(t(1), t(0), t(2)) += 1 'Tabelle
            t1 = t(1).ToString
            If t(1) < 10 Then t1 = "0" + t(1).ToString
            t0 = t(0).ToString
            If t(0) < 10 Then t0 = "0" + t(0).ToString
            t2 = t(2).ToString
            If t(2) < 10 Then t2 = "0" + t(2).ToString
            RTB(i) = t1 + t0 + t2
        Next


        i2 = 0
        ' The same 105 lines are built here in TBs order, with every second line shaded.
        For i = 1 To 105
            i2 += 1
            item = New ListViewItem("", 0)
            If i2 = 2 Then
                item.BackColor = Color.PaleGreen
                i2 = 0
            End If
            item.SubItems.Add(TBs(i).Substring(0, 2))
            item.SubItems.Add(TBs(i).Substring(2, 2))
            item.SubItems.Add(TBs(i).Substring(4, 2))
            item.SubItems.Add(TB(TBs(i).Substring(0, 2), TBs(i).Substring(2, 2), TBs(i).Substring(4, 2)).ToString)
            ListView1.Items.Add(item)
        Next
    End Sub


End Class
