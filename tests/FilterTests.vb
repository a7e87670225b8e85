Imports System.IO

Public Class FilterTests

    Private Const Lizenz As String = "Information: Diese Funktion ist in dieser Version, nur zu Testzwecken. Wenn Ihnen diese Funktion gefällt können Sie diese gerne dazubuchen."

    ''' <summary>Loads the rows through "System laden" and opens the screen with this caption.</summary>
    Private Shared Function Oeffne(Of T As Form)(Beschriftung As String) As T
        SystemLaden(13, System27())
        Return CType(Oeffnen(Beschriftung, GetType(T).Name), T)
    End Function

    <Fact>
    Public Sub Tippbild_LaesstAngekreuzteBilderWeg()
        Dim F = Oeffne(Of Tippbild)("Tippbild")
        Assert.Equal(105, F.ListView1.Items.Count)
        Assert.Equal({"11", "01", "01", "6"}, Enumerable.Range(1, 4).Select(Function(n) F.ListView1.Items(4).SubItems(n).Text).ToArray())
        F.ListView1.Items(0).Checked = True
        F.ListView1.Items(4).Checked = True
        F.Button1.PerformClick()
        Assert.Equal(20, AnzahlReihen2)
        Assert.Equal(20, F.ListBox2.Items.Count)
        Assert.Equal("Anzahl Reihen : 20", F.TBAnzahlReihen2.Text)
        ' A later job may write more result rows than the system has.
        Dim G = CType(Oeffnen("12er Grundtipp", "K_Spezial6_12erGrundtipp"), K_Spezial6_12erGrundtipp)
        G.TextBox216.Text = "1111111111000"
        Assert.Equal({Lizenz}, Meldungen(Sub() G.Button1.PerformClick()))
        Assert.Equal(702, G.ListBox2.Items.Count)
    End Sub

    <Fact>
    Public Sub Tippfolge_PrueftAuchDenLaufAmReihenende()
        Dim F = Oeffne(Of Tippfolge)("Tippfolge")
        F.NumericUpDown1.Value = 0 : F.NumericUpDown2.Value = 10
        F.NumericUpDown4.Value = 14 : F.NumericUpDown6.Value = 14
        F.Button1.PerformClick()
        ' Rows with match 11 = "1" hold a run of at least eleven 1s; 1111111111111 ends in it.
        Assert.Equal(18, AnzahlReihen2)
        Assert.DoesNotContain("1 1 1 1 1 1 1 1 1 1 1 1 1 ", F.ListBox2.Items.Cast(Of String)())
        ' A bis of 0 for 0 keeps the 8 rows without any 0.
        F.NumericUpDown2.Value = 14 : F.NumericUpDown4.Value = 0
        F.Button1.PerformClick()
        Assert.Equal(8, AnzahlReihen2)
        F.NumericUpDown2.Value = 14 : F.NumericUpDown4.Value = 2 : F.NumericUpDown6.Value = 2
        F.Button1.PerformClick()
        Assert.Equal(25, AnzahlReihen2)
        Assert.Equal("25", F.TBAnzahlReihen2.Text)
        ' A von of 2 for 1 rejects runs of one or two 1s, at the row's end too (…011, …x01).
        F.NumericUpDown1.Value = 2 : F.NumericUpDown4.Value = 14 : F.NumericUpDown6.Value = 14
        F.Button1.PerformClick()
        Assert.Equal(15, AnzahlReihen2)
    End Sub

    <Fact>
    Public Sub Tippzeichenwechsel_ZaehltWechsel()
        Dim F = Oeffne(Of Tippzeichenwechsel)("Tippzeichenwechsel")
        F.NumericUpDown1.Value = 3 : F.NumericUpDown2.Value = 3
        F.Button1.PerformClick()
        Assert.Equal(8, AnzahlReihen2)
        Assert.Equal(8, F.ListBox2.Items.Count)
    End Sub

    <Fact>
    Public Sub Favoritenzahlen_KuerztUmDieSeltensteTendenz()
        Dim F = Oeffne(Of Favoritenzahlen)("Favoritenzahlen")
        Assert.Equal({"27", "0", "0", "9", "9", "9"}, {F.TextBox18.Text, F.TextBox19.Text, F.TextBox20.Text, F.TextBox54.Text, F.TextBox55.Text, F.TextBox56.Text})
        F.Button46.PerformClick()
        Assert.Equal(18, AnzahlReihen2)
        Assert.Equal(19, F.ListBox2.Items.Count)
        F.NumericUpDown1.Value = 2
        F.Button1.PerformClick()
        Assert.Equal({"Spielnummer : 11----1", "Spielnummer : 12----1"}, F.ListBox2.Items.Cast(Of String)().ToArray())
        Assert.Equal(12, AnzahlReihen2)
        Assert.Equal(12, AnzahlReihen)
        ' Counted again on the 12 rows left, not added onto the counts of the 27.
        F.Button46.PerformClick()
        Assert.Equal("Spielnummer : 13----1", F.ListBox2.Items(F.ListBox2.Items.Count - 1))
    End Sub

    <Fact>
    Public Sub Garantieerstellung_ErstelltVierStufen()
        Dim F = Oeffne(Of Garantieerstellung)("Garantieerstellung")
        F.Button1.PerformClick()
        Assert.Equal({"16", "7", "3", "1"}, {F.TextBox19.Text, F.TextBox20.Text, F.TextBox21.Text, F.TextBox312.Text})
        F.RadioButton2.Checked = True
        F.Button3.PerformClick()
        Assert.Equal(7, F.ListView1.Items.Count)
        F.Button2.PerformClick()
        Assert.Equal(7, AnzahlReihen2)
        Assert.Equal(13, Tippreihen2(1, 0))
    End Sub

    <Fact>
    Public Sub Schneidefrei_KuerztUndZaehltTreffer()
        Dim F = Oeffne(Of Schneidefrei)("Schneidefrei")
        F.TextBox1.Text = "1111111111000"
        Dim Stufen = {F.RadioButton1, F.RadioButton2, F.RadioButton3, F.RadioButton4}
        Dim Erwartet = {"16 1 6 6 3", "7 1 0 6 0", "3 1 0 0 2", "1 1 0 0 0"}
        For n = 0 To 3
            Stufen(n).Checked = True
            F.Button1.PerformClick()
            Assert.Equal(Erwartet(n), String.Join(" ", AnzahlReihen2, F.TextBox2.Text, F.TextBox3.Text, F.TextBox4.Text, F.TextBox5.Text))
        Next
        F.NumericUpDown1.Value = 11 : F.NumericUpDown2.Value = 2
        F.Button2.PerformClick()
        Assert.Equal("16 1 6 6 3", String.Join(" ", AnzahlReihen2, F.TextBox2.Text, F.TextBox3.Text, F.TextBox4.Text, F.TextBox5.Text))
        F.Button3.PerformClick()
        F = CType(Oeffnen("Schneidefrei", "Schneidefrei"), Schneidefrei)
        Assert.Equal("1111111111000", F.TextBox1.Text)
        AnzahlReihen = 0
        F.Button2.PerformClick()
        Assert.Equal(0, AnzahlReihen2)
    End Sub

    <Fact>
    Public Sub Auswertung_FuelltDieDreiListen()
        Dim F = Oeffne(Of Auswertung)("Auswertung")
        F.Button1.PerformClick()
        F.Button2.PerformClick()
        F.Button3.PerformClick()
        Assert.Equal(10, F.ListView1.Items.Count) ' "ohne NULLTippbilder" is ticked
        Assert.Equal(AnzahlReihen, F.ListView1.Items.Cast(Of ListViewItem)().Sum(Function(z) CInt(z.Text)))
        Assert.Equal({"27", "0", "0", "9", "9", "9"}, {F.ListView2.Items(0).SubItems(1).Text, F.ListView2.Items(0).SubItems(2).Text, F.ListView2.Items(0).SubItems(3).Text,
                                                    F.ListView2.Items(12).SubItems(1).Text, F.ListView2.Items(12).SubItems(2).Text, F.ListView2.Items(12).SubItems(3).Text})
        Assert.Equal({"8", "12", "6", "1"}, Enumerable.Range(9, 4).Select(Function(n) F.ListView3.Items(n).SubItems(1).Text).ToArray())
    End Sub

    <Fact>
    Public Sub AnzahlWiederholungen_BehaeltReihenImBereich()
        Dim F = Oeffne(Of K_Spezial3_Anzahl_Wdh)("Anzahl Wiederholungen")
        F.TF1.Value = 12 : F.TF0.Value = 12
        F.TextBox216.Text = "1111111111000"
        Assert.Equal({Lizenz}, Meldungen(Sub() F.Button1.PerformClick()))
        Assert.Equal(19, F.ListBox2.Items.Count)
        Assert.Equal("Anzahl Reihen : 19", F.TBAnzahlReihen2.Text)
        Assert.Equal({"1", "2", "8", "8"}, {F.TextBox16.Text, F.TextBox17.Text, F.TextBox18.Text, F.TextBox19.Text})
        Assert.Equal(0, AnzahlReihen2)
        Assert.Empty(Meldungen(Sub() F.Einstellungen_abspeichern.PerformClick()))
        F = CType(Oeffnen("Anzahl Wiederholungen", "K_Spezial3_Anzahl_Wdh"), K_Spezial3_Anzahl_Wdh)
        Assert.Equal({12D, 12D}, {F.TF1.Value, F.TF0.Value})
        Assert.Equal("1111111111000", F.TextBox216.Text)
    End Sub

    <Fact>
    Public Sub ZwoelferGrundtipp_SchreibtAlleEinzelabweichungen()
        Dim F = Oeffne(Of K_Spezial6_12erGrundtipp)("12er Grundtipp")
        F.TextBox216.Text = "1111111111000"
        Assert.Equal({Lizenz}, Meldungen(Sub() F.Button1.PerformClick()))
        Assert.Equal(702, F.ListBox2.Items.Count)
        Assert.Equal({"6", "56", "192", "288"}, {F.TextBox16.Text, F.TextBox17.Text, F.TextBox18.Text, F.TextBox19.Text})
        Assert.Equal(0, AnzahlReihen2)
        F.Einstellungen_abspeichern.PerformClick()
        Dim Ablage = IsolatedStorage.IsolatedStorageFile.GetStore(IsolatedStorage.IsolatedStorageScope.User Or IsolatedStorage.IsolatedStorageScope.Assembly, Nothing, New Security.Policy.Url(GetType(Hauptfenster).Assembly.CodeBase))
        Using Leser As New BinaryReader(New IsolatedStorage.IsolatedStorageFileStream("12erGrundtipp.dat", FileMode.Open, Ablage))
            Assert.Equal("1111111111000", Leser.ReadString())
        End Using
    End Sub

    <Fact>
    Public Sub ZwoelferGrundtippSpeichern_UeberschreibtNichtDieWiederholungen()
        Dim F3 = CType(Oeffnen("Anzahl Wiederholungen", "K_Spezial3_Anzahl_Wdh"), K_Spezial3_Anzahl_Wdh)
        F3.TF1.Value = 2 : F3.TF0.Value = 5
        F3.Einstellungen_abspeichern.PerformClick()
        CType(Oeffnen("12er Grundtipp", "K_Spezial6_12erGrundtipp"), K_Spezial6_12erGrundtipp).Einstellungen_abspeichern.PerformClick()
        F3 = CType(Oeffnen("Anzahl Wiederholungen", "K_Spezial3_Anzahl_Wdh"), K_Spezial3_Anzahl_Wdh)
        Assert.Equal({2D, 5D}, {F3.TF1.Value, F3.TF0.Value})
    End Sub

    <Fact>
    Public Sub GrundtippNachPositionen_LiestDie5erPositionen()
        Dim F = Oeffne(Of Grundtipp_nach_Positionen)("Grundtipp nach Positionen")
        ' The comparison set: the same 27 endings moved to matches 1-3, loaded through the start form.
        Autoloadsystem = ToJDatei(13, System27().Select(Function(r) r.Substring(10) & r.Substring(0, 10)).ToArray())
        Eintrag(Application.OpenForms.OfType(Of Hauptfenster)().First(), "System laden").PerformClick()
        F.Button7.PerformClick()
        F.NumericUpDown1.Value = 2 : F.NumericUpDown2.Value = 5
        Assert.Equal({Lizenz}, Meldungen(Sub() F.Button1.PerformClick()))
        Assert.Equal("3", F.TBAnzahlReihen2.Text)
        Assert.Equal({Lizenz}, Meldungen(Sub() F.Button2.PerformClick()))
        Assert.Equal("25", F.TBAnzahlReihen2.Text)
        Assert.Equal(0, AnzahlReihen2)
    End Sub

    <Fact>
    Public Sub GrundtippNachPositionen_FiltertAuchDieReihenHinterDerListengrenze()
        SystemLaden(13, Enumerable.Repeat("0000000000000", Boxgrenze).Concat({"1111111111111"}).ToArray())
        Dim F = CType(Oeffnen("Grundtipp nach Positionen", "Grundtipp_nach_Positionen"), Grundtipp_nach_Positionen)
        Autoloadsystem = ToJDatei(13, "1111111111111")
        Eintrag(Application.OpenForms.OfType(Of Hauptfenster)().First(), "System laden").PerformClick()
        F.Button7.PerformClick()
        F.NumericUpDown1.Value = 5 : F.NumericUpDown2.Value = 5
        Assert.Equal({Lizenz}, Meldungen(Sub() F.Button1.PerformClick()))
        Assert.Equal("1", F.TBAnzahlReihen2.Text)
    End Sub

    <Fact>
    Public Sub StatistikA1_SpeichertUndZeigtDieGrenzen()
        Dim F = CType(Oeffnen("Statistik A1", "Statistik_A1"), Statistik_A1)
        Dim Werte = {100, 200, 300, 400, 500, 600}
        For n = 0 To 5
            CType(FindControl("NumericUpDown" & (n + 1), F), NumericUpDown).Value = Werte(n)
        Next
        Assert.Empty(Meldungen(Sub() F.Button100.PerformClick()))
        Array.Clear(FN, 0, FN.Length)
        F = CType(Oeffnen("Statistik A1", "Statistik_A1"), Statistik_A1)
        Assert.Equal(Werte, Enumerable.Range(1, 6).Select(Function(n) CInt(CType(FindControl("NumericUpDown" & n, F), NumericUpDown).Value)).ToArray())
        Assert.Equal(600, FN(106, 6))
    End Sub

    <Fact>
    Public Sub Sportwetten_BerechnetEinsatzUndGewinn()
        zz(1) = 5 : zz(14) = 2 : zz(27) = 1 : zz_21(1) = 5 : zz_21(14) = 2 : zz_21(27) = 1
        gw(1) = 1 : Quoten(1, 1) = 2
        Dim F = CType(Oeffnen("Sportwetten", "Sportwetten"), Sportwetten)
        F.Button1.PerformClick()
        F.Button2.PerformClick()
        For Each Liste In {F.ListView1, F.ListView4}
            Dim Zeile = Liste.Items(0).SubItems
            Assert.Equal("1", Zeile(4).Text)
            Assert.Equal(1.538, CDbl(Zeile(6).Text), 3)
            Assert.Equal(3.077, CDbl(Zeile(7).Text), 3)
            ' Match 2 has no strict favourite: tip and odd stay empty, the stake keeps its column.
            Assert.Equal({"", "", "0"}, {4, 5, 6}.Select(Function(n) Liste.Items(1).SubItems(n).Text))
        Next
        Assert.Equal("Grundtipp : 1", F.TextBox1.Text)
        Assert.Equal("Grundtipp : 1", F.TextBox4.Text)
    End Sub

End Class
