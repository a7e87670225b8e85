' Exercises the Garantietabelle and Kombinationen forms the way a user would. Each test loads rows
' through SystemLaden, which writes a .ToJ file and presses "System laden" on a new start form. It
' then opens the form through the start form's entry, presses its buttons and reads text boxes,
' list views, chart points or written files. Most tests use System27, whose 27 rows are all "1" in
' matches 1 to 10 and run through every 0/1/2 combination in matches 11 to 13. Row count, system
' size and the autoload path are shared globals, so each test loads its own system before opening
' a form, and Berechnet bundles loading, opening, choosing a filter and running the check.
Imports System.IO

Public Class GarantietabelleTests

    ''' <summary>
    ''' Looks the name up only among the form's direct children; a missing name yields Nothing, and
    ''' the .Text access then throws a NullReferenceException.
    ''' </summary>
    Private Shared Function Feld(Fenster As Form, Name As String) As String
        Return Fenster.Controls(Name).Text
    End Function

    ''' <summary>Loads the rows, opens Garantietabelle, checks the filter Auswahl picks and runs the check
    ''' (Button46) without a message box.</summary>
    Private Shared Function Berechnet(Auswahl As Func(Of Garantietabelle, RadioButton), SystemZahl As Byte, ParamArray Reihen() As String) As Garantietabelle
        ' Loading has to come first, because the form analyses the loaded system while it opens.
        SystemLaden(SystemZahl, Reihen)
        Dim Fenster = CType(Oeffnen("Garantietabelle", "Garantietabelle"), Garantietabelle)
        ' The radio button is set before the check so that Button46 runs with the filter it
        ' selects.
        Auswahl(Fenster).Checked = True
        ' Meldungen closes any message box the click raises, so an empty list means the check ran
        ' through without one.
        Assert.Empty(Meldungen(Sub() Fenster.Button46.PerformClick()))
        Return Fenster
    End Function

    <Fact>
    Public Sub Garantietabelle_AnalysiertDasSystem_BeimOeffnenUndAktualisieren()
        SystemLaden(13, System27())
        Dim Fenster = CType(Oeffnen("Garantietabelle", "Garantietabelle"), Garantietabelle)
        ' These boxes are read right after opening, which shows that the analysis needs no button
        ' press.
        Assert.Equal({"27", "10", "0", "3"}, {"TextBox17", "TextBox16", "TextBox63", "TextBox64"}.Select(Function(n) Feld(Fenster, n)))
        ' 27, 0, 0 fits match 1, which is "1" in every row, and 9, 9, 9 fits match 13, where each
        ' sign appears in 27 / 3 rows.
        Assert.Equal({"27", "0", "0", "9", "9", "9"}, {"TextBox18", "TextBox19", "TextBox20", "TextBox54", "TextBox55", "TextBox56"}.Select(Function(n) Feld(Fenster, n)))
        ' 10 and 13 fit the fewest and most 1s in a row, 0 and 3 the range for 0s and for 2s, and
        ' 13 the longest run of 1s, which the row of thirteen 1s provides.
        Assert.Equal({"10", "13", "0", "3", "0", "3", "13"}, {"TextBox65", "TextBox66", "TextBox67", "TextBox68", "TextBox69", "TextBox70", "TextBox73"}.Select(Function(n) Feld(Fenster, n)))
        ' One list entry per loaded row.
        Assert.Equal(27, Fenster.ListBox1.Items.Count)

        ' AnzahlReihen is the shared row count; lowering it without reloading makes aktualisieren
        ' analyse only the first row, so the count box drops to 1 and the other three values
        ' change with it.
        AnzahlReihen = 1
        Fenster.aktualisieren.PerformClick()
        Assert.Equal({"1", "13", "0", "0"}, {"TextBox17", "TextBox16", "TextBox63", "TextBox64"}.Select(Function(n) Feld(Fenster, n)))
    End Sub

    <Fact>
    Public Sub Garantietabelle_AktualisierenZaehltDieLaengstenFolgenDesNeuenSystems()
        SystemLaden(13, System27())
        Dim Fenster = CType(Oeffnen("Garantietabelle", "Garantietabelle"), Garantietabelle)
        ' A second file replaces the system while the form stays open, and pressing the start
        ' form's entry loads it.
        Autoloadsystem = ToJDatei(13, "1111111111110", "0002211111111")
        ' Oeffnen closed every earlier form before creating its start form, so First finds that
        ' one.
        Eintrag(Application.OpenForms.OfType(Of Hauptfenster)().First(), "System laden").PerformClick()
        ' The open form does not pick up the new load by itself; aktualisieren re-reads the
        ' system.
        Fenster.aktualisieren.PerformClick()
        ' 12 is the run of twelve 1s opening the first row, 3 the 000 opening the second row and 2
        ' its 22, which are the longest runs of 1, 0 and 2.
        Assert.Equal({"12", "3", "2"}, {"TextBox73", "TextBox72", "TextBox71"}.Select(Function(n) Feld(Fenster, n)))
    End Sub

    <Fact>
    Public Sub Garantietabelle_PrueftJedesGetippteErgebnis_MitDemGeladenenSystem()
        ' Worked count behind the ListView1 row, taking each checked outcome as one of the rows,
        ' for example 1111111111000: 6 rows differ from it in exactly one of matches 11 to 13 (3
        ' matches × 2 other signs), 12 in exactly two (3 pairs × 2 × 2) and 8 in all three (2 × 2
        ' × 2); together with the row itself that makes 27.
        Dim Fenster = Berechnet(Function(F) F.RadioButton8, 13, System27())
        Assert.Equal("27", Fenster.TextBox74.Text)
        ' SystemZahl is the global set from the byte that ToJDatei writes after the row count.
        Assert.Equal(13, CInt(SystemZahl))
        ' Every outcome is hit 13 times by one row, 12 times by 6, 11 times by 12 and 10 times by 8.
        Assert.Equal({"1", "6", "12", "8", "27", "100"}, Fenster.ListView1.Items.Cast(Of ListViewItem).Single().SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        ' The first ListView2 row puts all 27 checked outcomes in its first column.
        Assert.Equal({"27", "0", "0", "0"}, Fenster.ListView2.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        Assert.Equal("100%", Fenster.ListView2.Items(1).Text)
    End Sub

    <Fact>
    Public Sub Garantietabelle_GrenzenDerAnzahlen_LassenNurPassendeErgebnisseZu()
        ' Worked count: with 10 to 13 ones, at most three matches are not 1, so the 0 and 2 limits
        ' never cut anything. Exactly k ones with the rest 0 or 2 gives C(13,k) × 2^(13−k), that
        ' is 286 × 8, 78 × 4, 13 × 2 and 1 × 1.
        Dim Fenster = Berechnet(Function(F) F.RadioButton3, 13, System27())
        ' 10 to 13 ones, at most 3 draws and 3 away wins: 2288 + 312 + 26 + 1 outcomes of 13 matches.
        Assert.Equal("2627", Fenster.TextBox74.Text)
    End Sub

    <Fact>
    Public Sub Garantietabelle_FolgenWieImSystem_PrueftJedeFolgeDerReihe()
        ' Worked count: tracking the last sign and its run length gives 3, 9, 27, 79 (81 minus
        ' 0000 and 2222), 233 and 687 outcomes for 1 to 6 matches, reaching 1328401 at 13. Runs of
        ' 1s never hit a limit, since the system's longest is 13.
        Dim Fenster = Berechnet(Function(F) F.RadioButton5, 13, System27())
        ' The system's longest runs: thirteen 1s, three 0s, three 2s; outcomes without 0000 or 2222.
        Assert.Equal("1328401", Fenster.TextBox74.Text)
    End Sub

    <Fact>
    Public Sub Garantietabelle_DreizehnSpieleOhneFilter_PruefenAlleErgebnisse()
        ' A one-row system and no radio button set, so the check runs over every outcome.
        SystemLaden(13, "1111111111111")
        Dim Fenster = CType(Oeffnen("Garantietabelle", "Garantietabelle"), Garantietabelle)
        Assert.Empty(Meldungen(Sub() Fenster.Button46.PerformClick()))
        ' All 3^13 outcomes; one of them is the row itself.
        Assert.Equal("1594323", Fenster.TextBox74.Text)
        Assert.Equal(5, Fenster.ListView1.Items.Count)
    End Sub

    <Fact>
    Public Sub Garantietabelle_ElfSpiele_ListetDieRaenge()
        ' Three 11-match rows that differ only in match 11; ToJDatei pads each row to 15 signs
        ' with 0 before writing.
        Dim Fenster = Berechnet(Function(F) F.RadioButton8, 11, "11111111111", "11111111110", "11111111112")
        ' Each of the 3 outcomes is hit 11 times by one row and 10 times by the other two.
        Assert.Equal({"1", "2", "0", "0", "3", "100"}, Fenster.ListView1.Items.Cast(Of ListViewItem).Single().SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Sub

    <Fact>
    Public Sub Garantietabelle_HtmlReport_SchreibtDieTabelleNebenDasProgramm()
        SystemLaden(13, System27())
        Dim Fenster = CType(Oeffnen("Garantietabelle", "Garantietabelle"), Garantietabelle)
        ' The check runs first so that the report has results to write.
        Fenster.RadioButton8.Checked = True
        Fenster.Button46.PerformClick()
        ' The report lands in the folder GetPath returns, next to the program and not in the temp
        ' folder.
        Dim Datei = GetPath() & "Garantietabelle.htm"
        ' Deleting the file first makes ReadAllText fail unless Button1 writes it anew, so a
        ' report left by an earlier run cannot pass the test.
        File.Delete(Datei)
        ' Meldungen closes whatever box follows the save so that the click cannot block; its texts
        ' are not checked.
        Meldungen(Sub() Fenster.Button1.PerformClick())
        Dim Text = File.ReadAllText(Datei)
        Assert.Contains("Report von Mivovel V10", Text)
        ' These cells repeat the 27 checked outcomes and the 100% shown in ListView2.
        Assert.Contains("<td>27</td>", Text)
        Assert.Contains("<td>100%</td>", Text)
    End Sub

    <Fact>
    Public Sub Kombinationen_DatenBerechnen_ZaehltBeimZweitenKlickNichtDoppelt()
        SystemLaden(13, System27())
        Dim Fenster = CType(Oeffnen("Kombinationen", "Kombinationen"), Kombinationen)
        Fenster.Button4.PerformClick()
        ' The second press recomputes, and the status text must still say 27 rather than a doubled
        ' count.
        Fenster.Button4.PerformClick()
        Assert.Equal("System mit 27 berechnet", Fenster.TextBox3.Text)
        ' Button2 fills Chart2 with one point per match and sign.
        Fenster.Button2.PerformClick()
        Dim Punkte = Fenster.Chart2.Series(0).Points
        ' 39 points are 13 matches × 3 signs.
        Assert.Equal(39, Punkte.Count)
        ' The labels "1/1" at index 1 and 13/2 at index 38 fit index = (match − 1) × 3 + sign.
        ' Index 30 and 31 are signs 0 and 1 of match 11 and index 38 is sign 2 of match 13, each
        ' found in 9 rows, while match 1 holds 27 1s and no 0 or 2.
        Assert.Equal({27.0, 0, 0, 9, 9, 9}, {Punkte(1), Punkte(0), Punkte(2), Punkte(30), Punkte(31), Punkte(38)}.Select(Function(p) p.YValues(0)))
        Assert.Equal("1/1", Punkte(1).AxisLabel)
        Assert.Equal("Die 1er Kombination :13/2 ist 9 mal vorhanden.", Punkte(38).ToolTip)
    End Sub

    <Fact>
    Public Sub Kombinationen_OhneSystem_MeldetEsUndBleibtGesperrt()
        ' No rows are loaded, so the form opens with nothing to compute.
        AnzahlReihen = 0
        Dim Fenster = CType(Oeffnen("Kombinationen", "Kombinationen"), Kombinationen)
        Assert.Equal({"Information: kein System zur Berechnunge vorhanden!"}, Meldungen(Sub() Fenster.Button4.PerformClick()))
        ' Button2 stays disabled after the refused computation.
        Assert.False(Fenster.Button2.Enabled)
    End Sub

    <Fact>
    Public Sub Kombinationen_DreierHaeufigkeit_ZeigtDieHaeufigstenBeimBlaettern()
        SystemLaden(13, System27())
        Dim Fenster = CType(Oeffnen("Kombinationen", "Kombinationen"), Kombinationen)
        Fenster.Button4.PerformClick()
        ' Button7 switches to triples: 286 sets of 3 matches out of 13, times 27 sign
        ' combinations, give 7722.
        Fenster.Button7.PerformClick()
        Assert.Equal("7722", Fenster.TextBox6.Text)
        ' Setting Value alone raises no Scroll event, so OnScroll is invoked by reflection, as
        ' dragging the thumb would do.
        Fenster.HScrollBar1.Value = 7702
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fenster.HScrollBar1, {New ScrollEventArgs(ScrollEventType.ThumbPosition, 7702)})
        Dim Punkte = Fenster.Chart2.Series(0).Points
        ' From position 7702 to the last triple at 7722 there are 21 points.
        Assert.Equal(21, Punkte.Count)
        ' The top of the ranking all reaches 27, as does any three of matches 1 to 10 with sign 1
        ' in every row; there are C(10,3) = 120 such triples.
        Assert.All(Punkte, Sub(p) Assert.Equal(27.0, p.YValues(0)))
        Assert.Equal("8/1_9/1_10/1", Punkte(20).AxisLabel)
        Assert.Equal("Nummer: 8/1_9/1_10/1 Wert:27  -7722", Punkte(20).ToolTip)
    End Sub

    <Fact>
    Public Sub Kombinationen_DrS_SchreibtDieDreierMitRangInDieGewaehlteDatei()
        SystemLaden(13, System27())
        Dim Fenster = CType(Oeffnen("Kombinationen", "Kombinationen"), Kombinationen)
        Fenster.Button4.PerformClick()
        Fenster.Button5.PerformClick()
        Dim Datei = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        ' MitDateien types the temp path into the file dialog that Button1 opens and confirms it.
        MitDateien(Sub() Fenster.Button1.PerformClick(), Datei)
        ' Before the triple view only the 702 ranked pairs are there to write.
        Dim Paare = File.ReadAllLines(Datei)
        ' 702 is C(13,2) = 78 pairs of matches × 9 sign pairs.
        Assert.Equal(702, Paare.Length)
        ' Each line is the label, a comma and the rank.
        Assert.Equal("9/1_10/1,702", Paare.Last())
        Fenster.Button7.PerformClick()
        ' A new name keeps the triple file apart from the pair file just read.
        Datei = Path.ChangeExtension(Datei, ".dreier.txt")
        MitDateien(Sub() Fenster.Button1.PerformClick(), Datei)
        Dim Zeilen = File.ReadAllLines(Datei)
        Assert.Equal(7722, Zeilen.Length)
        Assert.Equal("1/0_2/0_3/0,1", Zeilen(0))
        ' Lines run from rank 1 to rank 7722, the same numbering the chart tooltips show.
        Assert.Equal("8/1_9/1_10/1,7722", Zeilen(7721))
    End Sub

End Class
