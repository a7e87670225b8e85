Public Class ZweierBlockTests

    ' Block sums (left/right) of the rows, from the row buttons' captions:
    ' 1021021021021: 2er Block Summe 31/31, Kylau 31/29
    ' 1111111111111: 7/7 in both
    ' 1111111102002: 2er Block Summe 20/20, Kylau 20/16
    Private Const Reihe1 As String = "1 0 2 1 0 2 1 0 2 1 0 2 1 "
    Private Const Reihe3 As String = "1 1 1 1 1 1 1 1 0 2 0 0 2 "

    ''' <summary>Loads the three rows through laden, then opens the form from the start form.</summary>
    Private Function Laden(Beschriftung As String, FormName As String) As Form
        Array.Clear(TB, 0, TB.Length)
        Array.Clear(TB2_, 0, TB2_.Length)
        SystemLaden(13, "1021021021021", "1111111111111", "1111111102002")
        Return Oeffnen(Beschriftung, FormName)
    End Function

    Private Function Feld(F As Form, Name As String) As Control
        Return F.Controls.Find(Name, True).Single()
    End Function

    Private Function Berechnen(F As Form) As String()
        CType(Feld(F, "Button6"), Button).PerformClick()
        Return CType(Feld(F, "ListBox2"), ListBox).Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub ListeZeigtDieReihen()
        For Each Fenster In {"2er Block Summe|Zweier_Block_Summe", "2er Block Summe Kylau|Zweier_Block_Summe_Kylau"}
            Dim F = Laden(Fenster.Split("|"c)(0), Fenster.Split("|"c)(1))
            CType(Feld(F, "aktualisiere"), Button).PerformClick()
            Assert.Equal({"Nr.: 1 - " & Reihe1, "Nr.: 2 - 1 1 1 1 1 1 1 1 1 1 1 1 1 ", "Nr.: 3 - " & Reihe3},
                         CType(Feld(F, "ListBox1"), ListBox).Items.Cast(Of String)().ToArray())
            Assert.Equal("Anzahl Reihen : 3", Feld(F, "TBAnzahlReihen").Text)
        Next
    End Sub

    <Fact>
    Public Sub JedesFeldWirdMarkiertUndGeloescht()
        For Each Fenster In {"2er Block Summe|Zweier_Block_Summe", "2er Block Summe Kylau|Zweier_Block_Summe_Kylau"}
            Dim F = Laden(Fenster.Split("|"c)(0), Fenster.Split("|"c)(1))
            For Each Raster In {"TB", "TB2_"}
                Dim Flags = If(Raster = "TB", TB, TB2_)
                For Nr = 109 To 171
                    Dim Marke = Feld(F, Raster & Nr)
                    Klicken(Marke)
                    Assert.True(Flags(CInt(Marke.Tag)), Raster & Nr)
                    Assert.Equal(Drawing.Color.Red, Marke.BackColor)
                    Klicken(Marke)
                    Assert.False(Flags(CInt(Marke.Tag)), Raster & Nr)
                    Assert.Equal(Drawing.Color.LightGreen, Marke.BackColor)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub MarkeIstBeimWiederoeffnenInBeidenFensternRot()
        Klicken(Feld(Laden("2er Block Summe Kylau", "Zweier_Block_Summe_Kylau"), "TB2_169"))
        For Each Fenster In {"2er Block Summe Kylau|Zweier_Block_Summe_Kylau", "2er Block Summe|Zweier_Block_Summe"}
            Assert.Equal(Drawing.Color.Red, Feld(Oeffnen(Fenster.Split("|"c)(0), Fenster.Split("|"c)(1)), "TB2_169").BackColor)
        Next
    End Sub

    <Fact>
    Public Sub BerechnenBehaeltDieReihenInDenSummen()
        Dim F As Zweier_Block_Summe = Laden("2er Block Summe", "Zweier_Block_Summe")
        Assert.Equal({Reihe1, Reihe3}, Berechnen(F))
        Assert.Equal("2", F.TBAnzahlReihen2.Text)
        Assert.Equal({1, 1, 1, 1, 1, 1, 1, 1, 0, 2, 0, 0, 2}, Enumerable.Range(1, 13).Select(Function(s) CInt(Tippreihen2(2, s))))
        ' Without the licence the result is not handed on.
        Assert.Equal(0, AnzahlReihen2)
        Assert.True(F.TextBox353.Visible)
    End Sub

    <Fact>
    Public Sub BerechnenKylauPaartAndereSpiele()
        Dim F As Zweier_Block_Summe_Kylau = Laden("2er Block Summe Kylau", "Zweier_Block_Summe_Kylau")
        Assert.Equal({Reihe1}, Berechnen(F))
        Assert.Equal("1", F.TBAnzahlReihen2.Text)
        Assert.Equal({1, 0, 2, 1, 0, 2, 1, 0, 2, 1, 0, 2, 1}, Enumerable.Range(1, 13).Select(Function(s) CInt(Tippreihen2(1, s))))
        Assert.Equal(0, AnzahlReihen2)
        Assert.True(F.TextBox353.Visible)
    End Sub

    <Fact>
    Public Sub GrenzenAussondernUndMarkenSondernAus()
        Dim F As Zweier_Block_Summe = Laden("2er Block Summe", "Zweier_Block_Summe")
        ' The range is inclusive: row 1 has 31 in the left block.
        F.NumericUpDown1.Value = 31 : F.NumericUpDown2.Value = 31
        Assert.Equal({Reihe1}, Berechnen(F))
        F.NumericUpDown2.Value = 30
        Assert.Empty(Berechnen(F))
        F.NumericUpDown1.Value = 20 : F.NumericUpDown2.Value = 40
        ' A ticked "Summe aussondern" value drops rows with that sum (right block 31).
        F.CheckBox4.Checked = True : F.NumericUpDown6.Value = 31
        Assert.Equal({Reihe3}, Berechnen(F))
        F.CheckBox4.Checked = False
        ' Row 1 has 0 1 in the pair 2-4, the field "01" of that grid row.
        Klicken(F.TB121)
        Assert.Equal({Reihe3}, Berechnen(F))
    End Sub

    <Fact>
    Public Sub EinzelspielZaehltEinsNullZwei()
        Dim F As Zweier_Block_Summe_Kylau = Laden("2er Block Summe Kylau", "Zweier_Block_Summe_Kylau")
        ' Row 3 has 2 on match 13, the right block's single: 3 points, 16 in all.
        F.NumericUpDown2_3.Value = 16 : F.NumericUpDown2_4.Value = 16
        Assert.Equal({Reihe3}, Berechnen(F))
        F.NumericUpDown2_3.Value = 0 : F.NumericUpDown2_4.Value = 63
        ' Any of the three fields "2" of the single-match row drops the rows with 2 there.
        Klicken(F.TB2_169)
        Assert.Equal({Reihe1}, Berechnen(F))
    End Sub

End Class
