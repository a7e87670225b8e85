''' <summary>
''' Evaluates a 13-game bet twice, once per button, using the results in gw and the odds in Quoten.
''' Each count array holds three counts per game: outcome "1" at i, "0" at i+13 and "2" at i+26. The
''' tip for a game is whichever count is strictly largest. Each handler first sums the odds of the
''' correctly tipped games, then uses that sum to size every stake, then fills a per-game list and a
''' count-distribution list, and finally writes hits, total stake and winnings to two text boxes.
''' </summary>
Public Class Sportwetten


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim LVItem As New ListViewItem

        Dim gz As Integer
        Dim s1 As Single
        Dim s2 As Single
        Dim quotenwertsumme As Single

        ' Indices run 0..13 and only 1..13 are used. A game whose highest counts tie keeps a stake
        ' of 0, because none of the three branches below assigns it.
        Dim einsatz(13) As Single
        gz = 0
        s1 = 0.0
        quotenwertsumme = 0.0

        ' Clearing first makes a repeated click replace the rows instead of appending a second
        ' set.
        ListView1.Items.Clear()
        ListView2.Items.Clear()

        ' The three tests are mutually exclusive strict maxima, so each game adds at most one odds
        ' value, and a tied game adds nothing. Example: gw(i)=0 with counts 3, 5, 1 adds Quoten(i,
        ' 2).
        For i = 1 To 13
            'Berechnung der Quotensumme
            If (gw(i) = 1) And (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                quotenwertsumme = quotenwertsumme + Quoten(i, 1)
            End If

            If (gw(i) = 0) And (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                quotenwertsumme = quotenwertsumme + Quoten(i, 2)
            End If

            If (gw(i) = 2) And (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                quotenwertsumme = quotenwertsumme + Quoten(i, 3)
            End If
        Next

        ' This is a separate pass because every stake needs the finished quotenwertsumme. The
        ' stake is unit * quotenwertsumme / 13 / odds, so stake times odds is the same for every
        ' tipped game. Example: unit 10 and sum 26 give stake 8 at odds 2.5 and stake 5 at odds 4,
        ' and both pay 20. If no tip was correct, the sum is 0 and all stakes are 0.
        For i = 1 To 13
            'Einsätze berechnen
            If (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                einsatz(i) = (NumericUpDown1.Value * (quotenwertsumme / 13 / Quoten(i, 1)))
            End If

            If (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                einsatz(i) = (NumericUpDown1.Value * (quotenwertsumme / 13 / Quoten(i, 2)))
            End If

            If (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                einsatz(i) = (NumericUpDown1.Value * (quotenwertsumme / 13 / Quoten(i, 3)))
            End If

            s1 = s1 + einsatz(i)
        Next

        'Einträge anzeigen
        For i = 1 To 13

            ' Columns are the game number, the three counts, the tip, the odds, the stake and the
            ' payout.
            LVItem = New ListViewItem(i.ToString)
            LVItem.SubItems.Add(zz(i).ToString)
            LVItem.SubItems.Add(zz(i + 13).ToString)
            LVItem.SubItems.Add(zz(i + 26).ToString)

            'Gewinnklassen und Grundtipp berechnen   
            If (gw(i) = 1) And (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                ' gz ends as the number of games whose strict-maximum tip equals gw(i). The same
                ' test drives quotenwertsumme and s2.
                gz = gz + 1
            End If

            If (gw(i) = 0) And (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                gz = gz + 1
            End If

            If (gw(i) = 2) And (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                gz = gz + 1
            End If

            ' The tip labels "1", "0" and "2" use the same coding as gw.
            If (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                LVItem.SubItems.Add("1")
            End If

            If (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                LVItem.SubItems.Add("0")
            End If

            If (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                LVItem.SubItems.Add("2")
            End If

            'Quoten anzeigen
            If (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 1).ToString)
            End If

            If (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 2).ToString)
            End If

            If (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                LVItem.SubItems.Add(Quoten(i, 3).ToString)
            End If

            ' The item text is SubItems(0), so a count of 4 means only the three counts were added
            ' and the game is a tie. The two blanks keep the stake aligned with the other rows. A
            ' tied row still gets no payout column.
            If LVItem.SubItems.Count = 4 Then
                LVItem.SubItems.Add("")
                LVItem.SubItems.Add("")
            End If

            LVItem.SubItems.Add(einsatz(i))

            If (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                ' The payout is odds times stake, which the stake formula makes equal across all
                ' tipped games.
                LVItem.SubItems.Add(Quoten(i, 1) * einsatz(i).ToString)
            End If

            If (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 2) * einsatz(i).ToString)
            End If

            If (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                LVItem.SubItems.Add(Quoten(i, 3) * einsatz(i).ToString)
            End If

            'Gewinn berechnen
            If (gw(i) = 1) And (zz(i) > zz(i + 13)) And (zz(i) > zz(i + 26)) Then
                ' Only hits add their payout, so s2 equals gz times unit * quotenwertsumme / 13,
                ' up to Single rounding. Example: 3 hits with payout 20 give 60.
                s2 = s2 + (Quoten(i, 1) * einsatz(i))
            End If

            If (gw(i) = 0) And (zz(i + 13) > zz(i)) And (zz(i + 13) > zz(i + 26)) Then
                s2 = s2 + (Quoten(i, 2) * einsatz(i))
            End If

            If (gw(i) = 2) And (zz(i + 26) > zz(i)) And (zz(i + 26) > zz(i + 13)) Then
                s2 = s2 + (Quoten(i, 3) * einsatz(i))
            End If

            ListView1.Items.Add(LVItem)
        Next

        'Verteilung Zählkreuze in ListView2 anzeigen
        For i = 1 To 13
            ' The zz1, zz0 and zz2 arrays are only displayed here. The tip and stake logic never
            ' reads them.
            LVItem = New ListViewItem(i.ToString)
            LVItem.SubItems.Add(zz1(i).ToString)
            LVItem.SubItems.Add(zz0(i).ToString)
            LVItem.SubItems.Add(zz2(i).ToString)

            ListView2.Items.Add(LVItem)

        Next

        TextBox1.Text = "Grundtipp : " & gz.ToString
        ' s1 includes stakes on games that missed, so s2 minus s1 is the net result.
        TextBox2.Text = "Gesamteinsatz : " & s1.ToString & "  Gewinn : " & s2.ToString

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    'Sportwetten mit Erhöhung der zz[i](Modul 21)
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Runs the same procedure as Button1_Click, but the counts come from zz_21 and the unit
        ' stake from NumericUpDown2. Rows go to ListView4, the zz1_21, zz0_21 and zz2_21
        ' distribution goes to ListView3, and the results go to TextBox4 and TextBox3. A change to
        ' the tip, stake or hit rules has to be made in both handlers to keep the two results
        ' comparable.
        Dim LVItem As New ListViewItem

        Dim gz As Integer
        Dim s1 As Single
        Dim s2 As Single
        Dim quotenwertsumme As Single

        Dim einsatz(13) As Single
        gz = 0
        s1 = 0.0
        quotenwertsumme = 0.0

        ListView4.Items.Clear()
        ListView3.Items.Clear()

        For i = 1 To 13
            'Berechnung der Quotensumme
            If (gw(i) = 1) And (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                quotenwertsumme = quotenwertsumme + Quoten(i, 1)
            End If

            If (gw(i) = 0) And (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                quotenwertsumme = quotenwertsumme + Quoten(i, 2)
            End If

            If (gw(i) = 2) And (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                quotenwertsumme = quotenwertsumme + Quoten(i, 3)
            End If
        Next

        ' Stakes wait for the completed sum from the previous loop. Tied games keep a stake of 0.
        For i = 1 To 13
            'Einsätze berechnen
            If (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                einsatz(i) = (NumericUpDown2.Value * (quotenwertsumme / 13 / Quoten(i, 1)))
            End If

            If (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                einsatz(i) = (NumericUpDown2.Value * (quotenwertsumme / 13 / Quoten(i, 2)))
            End If

            If (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                einsatz(i) = (NumericUpDown2.Value * (quotenwertsumme / 13 / Quoten(i, 3)))
            End If

            s1 = s1 + einsatz(i)
        Next

        'Einträge anzeigen
        For i = 1 To 13

            LVItem = New ListViewItem(i.ToString)
            LVItem.SubItems.Add(zz_21(i).ToString)
            LVItem.SubItems.Add(zz_21(i + 13).ToString)
            LVItem.SubItems.Add(zz_21(i + 26).ToString)

            'Gewinnklassen und Grundtipp berechnen   
            If (gw(i) = 1) And (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                gz = gz + 1
            End If

            If (gw(i) = 0) And (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                gz = gz + 1
            End If

            If (gw(i) = 2) And (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                gz = gz + 1
            End If

            If (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                LVItem.SubItems.Add("1")
            End If

            If (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                LVItem.SubItems.Add("0")
            End If

            If (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                LVItem.SubItems.Add("2")
            End If

            'Quoten anzeigen
            If (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 1).ToString)
            End If

            If (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 2).ToString)
            End If

            If (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                LVItem.SubItems.Add(Quoten(i, 3).ToString)
            End If

            ' The padding keeps the stake column aligned for tied games, as in ListView1.
            If LVItem.SubItems.Count = 4 Then
                LVItem.SubItems.Add("")
                LVItem.SubItems.Add("")
            End If

            LVItem.SubItems.Add(einsatz(i))

            If (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 1) * einsatz(i).ToString)
            End If

            If (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                LVItem.SubItems.Add(Quoten(i, 2) * einsatz(i).ToString)
            End If

            If (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                LVItem.SubItems.Add(Quoten(i, 3) * einsatz(i).ToString)
            End If

            'Gewinn berechnen
            If (gw(i) = 1) And (zz_21(i) > zz_21(i + 13)) And (zz_21(i) > zz_21(i + 26)) Then
                ' Summing only hits makes s2 equal gz times the common payout unit *
                ' quotenwertsumme / 13.
                s2 = s2 + (Quoten(i, 1) * einsatz(i))
            End If

            If (gw(i) = 0) And (zz_21(i + 13) > zz_21(i)) And (zz_21(i + 13) > zz_21(i + 26)) Then
                s2 = s2 + (Quoten(i, 2) * einsatz(i))
            End If

            If (gw(i) = 2) And (zz_21(i + 26) > zz_21(i)) And (zz_21(i + 26) > zz_21(i + 13)) Then
                s2 = s2 + (Quoten(i, 3) * einsatz(i))
            End If

            ListView4.Items.Add(LVItem)
        Next

        'Verteilung Zählkreuze in ListView3 anzeigen
        For i = 1 To 13
            LVItem = New ListViewItem(i.ToString)
            ' The distribution arrays are only displayed and do not affect tips or stakes.
            LVItem.SubItems.Add(zz1_21(i).ToString)
            LVItem.SubItems.Add(zz0_21(i).ToString)
            LVItem.SubItems.Add(zz2_21(i).ToString)

            ListView3.Items.Add(LVItem)

        Next

        TextBox4.Text = "Grundtipp : " & gz.ToString
        ' As in the first handler, s1 counts all stakes while s2 counts only hit payouts.
        TextBox3.Text = "Gesamteinsatz : " & s1.ToString & "  Gewinn : " & s2.ToString

    End Sub
End Class
