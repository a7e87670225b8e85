Imports System.IO
Imports System.Drawing

Public Class DreierBlockTests

    Private Const A = "1 1 1 0 0 0 2 2 2 1 0 2 1 ", B = "0 0 0 1 1 1 2 2 2 0 1 2 0 ", C = "1 0 1 1 1 1 0 0 0 0 0 0 2 "
    Private ReadOnly Datei As String = OrtEigeneDateien + "Daten\3er_Block_Summe.txt"

    ''' <summary>Loads rows A, B, C through "System laden" with no marks and no saved settings,
    ''' then opens the form from the start.</summary>
    Private Function Oeffne() As D_3er_Block_Summe
        Array.Clear(TB, 0, TB.Length)
        Array.Clear(TB2_, 0, TB2_.Length)
        File.Delete(Datei)
        SystemLaden(13, "1110002221021", "0001112220120", "1011110000002")
        Return Oeffnen("3er Block Summe", "D_3er_Block_Summe")
    End Function

    ''' <summary>Presses a button after showing its tab, as the user would.</summary>
    Private Shared Sub Druecke(Knopf As Button)
        If TypeOf Knopf.Parent Is TabPage Then CType(Knopf.Parent.Parent, TabControl).SelectedTab = Knopf.Parent
        Knopf.PerformClick()
    End Sub

    ''' <summary>Ticks only the given boxes among CheckBox1 … CheckBox13, then presses Knopf.</summary>
    Private Shared Function Rechne(Fenster As D_3er_Block_Summe, Knopf As Button, ParamArray Haken() As CheckBox) As String()
        For i = 1 To 13
            CType(FindControl("CheckBox" & i, Fenster), CheckBox).Checked = Haken.Any(Function(h) h.Name = "CheckBox" & i)
        Next
        Druecke(Knopf)
        Return Fenster.ListBox2.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub AktualisiereListetDieReihen()
        Dim F = Oeffne()
        F.aktualisiere.PerformClick()
        Assert.Equal({"Nr.: 1 - " & A, "Nr.: 2 - " & B, "Nr.: 3 - " & C}, F.ListBox1.Items.Cast(Of String)().ToArray())
        Assert.Equal("Anzahl Reihen : 3", F.TBAnzahlReihen.Text)
    End Sub

    <Fact>
    Public Sub KlickMarkiertMusterUndNimmtEsZurueck()
        Dim F = Oeffne()
        For Each Feld In {F.TB1, F.TB171, F.TB2_109, F.TB2_171}
            Klicken(Feld)
            Assert.Equal(Color.Red, Feld.BackColor)
        Next
        Assert.True(TB(101) And TB(569) And TB2_(501) And TB2_(569))
        Klicken(F.TB1)
        Klicken(F.TB2_109)
        Assert.Equal(Color.LightGreen, F.TB1.BackColor)
        Assert.False(TB(101) Or TB2_(501))
    End Sub

    <Fact>
    Public Sub BerechnenMitDenVorgabenBehaeltNurA()
        Dim F = Oeffne()
        F.Button6.PerformClick()
        Assert.Equal({A}, F.ListBox2.Items.Cast(Of String)().ToArray())
        Assert.Equal("1", F.TBAnzahlReihen2.Text)
        Assert.Equal("1110002221021", String.Concat(Enumerable.Range(1, 13).Select(Function(s) Tippreihen2(1, s))))
        Assert.Equal(0, AnzahlReihen2) ' licence note: registriert_CB(4) is False
        Assert.True(F.TextBox353.Visible)
    End Sub

    <Fact>
    Public Sub MarkiertesMusterSondertAAus()
        Dim F = Oeffne()
        Klicken(F.TB1) ' "111" in row 1-3
        Assert.Equal({B, C}, Rechne(F, F.Button6, F.CheckBox3))
        Klicken(F.TB1)
        Klicken(F.TB109) ' "11" in row 1-2: Tag 501
        Assert.Equal({B, C}, Rechne(F, F.Button6, F.CheckBox4))
        Klicken(F.TB2_109) ' "11" in row 2-3 of the ungerade tab: Tag 501
        Assert.Equal({B, C}, Rechne(F, F.Button6, F.CheckBox8))
    End Sub

    <Fact>
    Public Sub MarkeIstBeimWiederoeffnenRot()
        Klicken(Oeffne().TB1)
        Dim F As D_3er_Block_Summe = Oeffnen("3er Block Summe", "D_3er_Block_Summe")
        Assert.Equal(Color.Red, F.TB1.BackColor)
    End Sub

    <Fact>
    Public Sub EinstellungenWerdenGespeichertUndBeimOeffnenGelesen()
        Dim F = Oeffne()
        Try
            For Each Knopf In {F.Button8, F.Button2_8}
                File.Delete(Datei)
                Assert.Empty(Meldungen(Sub() Druecke(Knopf)))
                Assert.True(File.Exists(Datei), Knopf.Name)
            Next
            Klicken(F.TB1)
            Klicken(F.TB2_109)
            F.NumericUpDown2.Value = 60
            Assert.Empty(Meldungen(Sub() Rechne(F, F.Button100, F.CheckBox3)))
            Array.Clear(TB, 0, TB.Length)
            Array.Clear(TB2_, 0, TB2_.Length)

            F = Oeffnen("3er Block Summe", "D_3er_Block_Summe")
            Assert.Equal(Color.Red, F.TB1.BackColor)
            Assert.Equal(Color.Red, F.TB2_109.BackColor)
            Assert.NotEqual(Color.Red, F.TB2.BackColor)
            Assert.Equal(60D, F.NumericUpDown2.Value)
            Assert.False(F.CheckBox1.Checked)
            Assert.True(F.CheckBox3.Checked)
            F.Button6.PerformClick()
            Assert.Equal({B, C}, F.ListBox2.Items.Cast(Of String)().ToArray())
        Finally
            File.Delete(Datei)
        End Try
    End Sub

    <Fact>
    Public Sub EinzelnBerechnenNurMitDenEinzelpositionen()
        Dim F = Oeffne()
        Assert.Equal({A, B, C}, Rechne(F, F.Button16, F.CheckBox1, F.CheckBox2, F.CheckBox6))
        ' 1+2 over the whole system: A 65 kept, B 65 + 62 > 100 left out, C 65 + 32 kept
        F.NumericUpDown29.Value = 100
        Assert.Equal({A, C}, Rechne(F, F.Button16))
        F.NumericUpDown14.Value = 20 ' C's 1-positions add up to 19
        Assert.Equal({A}, Rechne(F, F.Button16))
        Assert.Equal("1", F.TBAnzahlReihen2.Text)
        Assert.Equal(0, AnzahlReihen2)
    End Sub

End Class
