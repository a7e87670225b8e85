' Checks that the Quotex 5500/21 and Quotex 13 forms list loaded rows and store their settings in
' text files, and that Tippschein Einstellungen fills its fields from a binary file. xUnit builds
' a new class instance for each test. The constructor therefore points the shared OrtEigeneDateien
' at a fresh temp folder and Dispose restores it, keeping one test's Daten and AnwenderDaten files
' away from the other tests. Settings tests save, reopen the form through Oeffnen and read the
' values back.
Imports System.IO

Public Class QuotexTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the value from before this
    ''' test.
    ''' </summary>
    Private ReadOnly AlterOrt As String = OrtEigeneDateien
    ''' <summary>
    ''' The folder itself is not created here; tests that need files create Daten or AnwenderDaten
    ''' under it, and the save test relies on the form creating Daten.
    ''' </summary>
    Private ReadOnly Ort As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Public Sub New()
        ' The trailing backslash matters because the program appends folder and file names
        ' straight to this path.
        OrtEigeneDateien = Ort & "\"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OrtEigeneDateien = AlterOrt
    End Sub

    ''' <summary>
    ''' Controls.Find with True also searches nested containers. Single throws if the name is
    ''' missing or used twice, and DirectCast throws on a control of another type.
    ''' </summary>
    Private Shared Function Feld(Of T As Control)(Fenster As Form, Name As String) As T
        Return DirectCast(Fenster.Controls.Find(Name, True).Single(), T)
    End Function

    <Fact>
    Public Sub Quotex5500_21_ListetDieReihen()
        ' An empty list from SystemLaden means loading showed no message box.
        Assert.Empty(SystemLaden(13, "1021021021021", "1110002221100"))
        Dim Fenster = Oeffnen("Quotex 5500/21", "Quotex_5500_21")
        Feld(Of Button)(Fenster, "aktualisiere").PerformClick()
        ' Each sign is followed by a space, including the last.
        Assert.Equal({"Nr.: 1 - 1 0 2 1 0 2 1 0 2 1 0 2 1 ", "Nr.: 2 - 1 1 1 0 0 0 2 2 2 1 1 0 0 "}, Feld(Of ListBox)(Fenster, "ListBox1").Items.Cast(Of String)().ToArray())
        Assert.Equal("Anzahl Reihen : 2", Feld(Of TextBox)(Fenster, "TBAnzahlReihen").Text)
    End Sub

    <Fact>
    Public Sub Quotex5500_21_OeffnenUndModusLesenDieDateiDesModus()
        Directory.CreateDirectory(Path.Combine(Ort, "Daten"))
        For Each Datei In {"Quotex1.txt", "Quotex2.txt"}
            ' 62 lines: 45 lines of 2, 15 of 0, then 5 and 500, all written in the current
            ' culture's number format.
            Dim Zeilen = Enumerable.Repeat((2D).ToString(), 45).Concat(Enumerable.Repeat("0", 15)).Concat({"5", "500"}).ToArray()
            ' Only the first value differs between the two files, so it shows which file a mode
            ' read.
            Zeilen(0) = If(Datei = "Quotex1.txt", 3.5D, 4.5D).ToString()
            File.WriteAllLines(Path.Combine(Ort, "Daten", Datei), Zeilen)
        Next
        Dim Fenster = Oeffnen("Quotex 5500/21", "Quotex_5500_21")
        Assert.Equal(3.5D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
        ' These values come from the end of Quotex1.txt, so the whole file was read and not just
        ' its first line.
        Assert.Equal(0, Feld(Of ComboBox)(Fenster, "ComboBox15").SelectedIndex)
        Assert.Equal(500D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown47").Value)
        ' Choosing RadioButton4 rereads from Quotex2.txt, and RadioButton1 switches back to
        ' Quotex1.txt.
        Feld(Of RadioButton)(Fenster, "RadioButton4").Checked = True
        Assert.Equal(4.5D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
        Feld(Of RadioButton)(Fenster, "RadioButton1").Checked = True
        Assert.Equal(3.5D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
    End Sub

    <Fact>
    Public Sub Quotex5500_21_SpeichernLegtDatenAnUndWertKommtZurueck()
        Dim Fenster = Oeffnen("Quotex 5500/21", "Quotex_5500_21")
        Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value = 3.25D
        ' With no Daten folder yet, saving must create it and write the same 62 lines that the
        ' read test supplies.
        Assert.Empty(Meldungen(Sub() Feld(Of Button)(Fenster, "Einstellungen_abspeichern").PerformClick()))
        Assert.Equal(62, File.ReadAllLines(Path.Combine(Ort, "Daten", "Quotex1.txt")).Length)
        Fenster = Oeffnen("Quotex 5500/21", "Quotex_5500_21")
        Assert.Equal(3.25D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
        Feld(Of RadioButton)(Fenster, "RadioButton4").Checked = True
        Assert.Equal(2.05D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value) ' no Quotex2.txt: the defaults
        Feld(Of RadioButton)(Fenster, "RadioButton1").Checked = True
        Assert.Equal(3.25D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
    End Sub

    <Fact>
    Public Sub Quotex5500_21_UnlesbareZeileBeendetDasLesen()
        Directory.CreateDirectory(Path.Combine(Ort, "Daten"))
        ' The second line cannot be parsed as a number.
        File.WriteAllLines(Path.Combine(Ort, "Daten", "Quotex1.txt"), {(3.5D).ToString(), "x", (4D).ToString()})
        Dim Fenster = Oeffnen("Quotex 5500/21", "Quotex_5500_21")
        Assert.Equal(3.5D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
        ' NumericUpDown2 and NumericUpDown3 keep values that match neither "x" nor the 4 after it,
        ' so reading stopped at the bad line.
        Assert.Equal(2D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown2").Value)
        Assert.Equal(1.65D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown3").Value)
    End Sub

    <Fact>
    Public Sub Quotex13_ListetDieReihen_Label7TutNichts()
        Assert.Empty(SystemLaden(13, "1021021021021", "1110002221100"))
        Dim Fenster = Oeffnen("Quotex 13", "Quotex13")
        Feld(Of Button)(Fenster, "aktualisiere").PerformClick()
        ' Klicken raises Click on the label, and the listing must be unchanged afterwards.
        Klicken(Feld(Of Label)(Fenster, "Label7"))
        Assert.Equal({"Nr.: 1 - 1 0 2 1 0 2 1 0 2 1 0 2 1 ", "Nr.: 2 - 1 1 1 0 0 0 2 2 2 1 1 0 0 "}, Feld(Of ListBox)(Fenster, "ListBox1").Items.Cast(Of String)().ToArray())
        Assert.Equal("Anzahl Reihen : 2", Feld(Of TextBox)(Fenster, "TBAnzahlReihen").Text)
    End Sub

    <Fact>
    Public Sub Quotex13_SSpeichertQuotenUndFilter()
        Dim Fenster = Oeffnen("Quotex 13", "Quotex13")
        Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value = 1.5D
        Feld(Of NumericUpDown)(Fenster, "NumericUpDown39").Value = 4.75D
        Feld(Of NumericUpDown)(Fenster, "NumericUpDown61").Value = 999D
        Feld(Of CheckBox)(Fenster, "CheckBox11").Checked = False
        ' Button2 saves quotas and filters; the form is then reopened from scratch to read them
        ' back.
        Assert.Empty(Meldungen(Sub() Feld(Of Button)(Fenster, "Button2").PerformClick()))
        Fenster = Oeffnen("Quotex 13", "Quotex13")
        Assert.Equal(1.5D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
        Assert.Equal(4.75D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown39").Value)
        Assert.Equal(999D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown61").Value)
        Assert.False(Feld(Of CheckBox)(Fenster, "CheckBox11").Checked)
        ' CheckBox10 was never touched and has to come back checked, so saving one box leaves its
        ' neighbour as it was.
        Assert.True(Feld(Of CheckBox)(Fenster, "CheckBox10").Checked)
    End Sub

    <Fact>
    Public Sub TippscheinEinstellungen_BundeslandLiestSeineDatei()
        Directory.CreateDirectory(Path.Combine(Ort, "AnwenderDaten"))
        ' Writes 0 to 119 in VB binary mode, one FilePutObject record each.
        FileOpen(1, Path.Combine(Ort, "AnwenderDaten", "Toto3.dat"), OpenMode.Binary)
        For x = 0 To 119
            FilePutObject(1, x)
        Next
        FileClose(1)
        Dim Fenster = Oeffnen("Tippschein Einstellungen", "Tippschein_Einstellungen")
        ' Index 3 selects the entry whose file is Toto3.dat, and choosing it loads that file into
        ' the fields.
        Feld(Of ComboBox)(Fenster, "ComboBox1").SelectedIndex = 3
        Assert.Equal(1D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown1").Value)
        Assert.Equal(37D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown42").Value)
        Assert.Equal(40D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown37").Value)
        Assert.Equal(101D, Feld(Of NumericUpDown)(Fenster, "NumericUpDown101").Value)
    End Sub

End Class
