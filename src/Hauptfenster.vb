''' <summary>
''' Builds the main window's menu when it loads and can start loading a system file named on the
''' command line. Each Eintrag call adds one button to FlowLayoutPanel1, in the order of the calls,
''' and the button's click runs the action it was given. Most actions show a form's default
''' instance; two entries instead call laden2a and speichern2a, which run without a window. When the
''' first command-line argument ends in ".ToJ", Autoload and Autoloadsystem are set before laden is
''' shown, and Autoload is cleared again right after.
''' </summary>
Public Class Hauptfenster

    Private Sub Hauptfenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Eintrag("System laden", Sub() laden.Show())
        Eintrag("System laden (ohne Fenster)", Sub() laden2.laden2a())
        Eintrag("Reihen speichern", Sub() speichern.Show())
        Eintrag("Reihen speichern (ohne Fenster)", Sub() speichern2.speichern2a())
        Eintrag("Export als Text", Sub() Export_txt.Show())
        Eintrag("Mehrere Dateien verbinden", Sub() MehrereDateien.Show())
        Eintrag("Dateien zusammenfügen", Sub() Zusammenfügen.Show())
        Eintrag("Reihe mal Reihe", Sub() Reihe_mal_Reihe.Show())
        Eintrag("Reihen anzeigen", Sub() Reihen_anzeigen.Show())
        Eintrag("Garantiereihen anzeigen", Sub() GReihen_Anzeigen.Show())
        Eintrag("Tippbild", Sub() Tippbild.Show())
        Eintrag("Tippfolge", Sub() Tippfolge.Show())
        Eintrag("Tippzeichenwechsel", Sub() Tippzeichenwechsel.Show())
        Eintrag("Favoritenzahlen", Sub() Favoritenzahlen.Show())
        Eintrag("Schneidefrei", Sub() Schneidefrei.Show())
        Eintrag("Sportwetten", Sub() Sportwetten.Show())
        Eintrag("Garantieerstellung", Sub() Garantieerstellung.Show())
        Eintrag("Auswertung", Sub() Auswertung.Show())
        Eintrag("Grundtipp nach Positionen", Sub() Grundtipp_nach_Positionen.Show())
        Eintrag("Anzahl Wiederholungen", Sub() K_Spezial3_Anzahl_Wdh.Show())
        Eintrag("12er Grundtipp", Sub() K_Spezial6_12erGrundtipp.Show())
        Eintrag("Statistik A1", Sub() Statistik_A1.Show())
        Eintrag("Statistik sortieren", Sub() StatistikSortierung.Show())
        Eintrag("Statistik manuell", Sub() Statistikmanuell.Show())
        Eintrag("Statistik Online-Update", Sub() Toto_Online_Update.Show())
        Eintrag("Tippschein Einstellungen", Sub() Tippschein_Einstellungen.Show())
        Eintrag("3er Block Summe", Sub() D_3er_Block_Summe.Show())
        Eintrag("2er Block Summe", Sub() Zweier_Block_Summe.Show())
        Eintrag("2er Block Summe Kylau", Sub() Zweier_Block_Summe_Kylau.Show())
        Eintrag("Quotex 13", Sub() Quotex13.Show())
        Eintrag("Quotex 5500/21", Sub() Quotex_5500_21.Show())
        Eintrag("Tippumbau", Sub() Tippumbau.Show())
        Eintrag("Totogol Tippumbau", Sub() Totogol_Tippumbau.Show())
        Eintrag("Spiele verschieben", Sub() Verschieben.Show())
        Eintrag("Lotto zu Toto", Sub() Lotto_to_Toto.Show())
        Eintrag("Garantietabelle", Sub() Garantietabelle.Show())
        Eintrag("Kombinationen", Sub() Kombinationen.Show())
        Eintrag("Programm-Update", Sub() Totoupdater.Show())

        ' AndAlso keeps CommandLineArgs(0) from being read when no argument was given. The ".ToJ"
        ' check ignores case, so "X.TOJ" also qualifies.
        If My.Application.CommandLineArgs.Count > 0 AndAlso My.Application.CommandLineArgs(0).EndsWith(".ToJ", StringComparison.OrdinalIgnoreCase) Then
            Autoload = True
            Autoloadsystem = My.Application.CommandLineArgs(0)
            ' Autoload is True only while this Show call runs. Only code that runs inside it sees
            ' the flag set, such as laden's Load on its first showing.
            laden.Show()
            Autoload = False
        End If
    End Sub

    Private Sub Eintrag(Beschriftung As String, Oeffnen As Action)
        ' Every button gets the same fixed 220 by 28 size; the FlowLayoutPanel places them one
        ' after another in the order they are added.
        Dim Knopf As New Button With {.Text = Beschriftung, .Size = New Size(220, 28)}
        ' Each call captures its own Oeffnen, so every button runs only the action passed with its
        ' caption.
        AddHandler Knopf.Click, Sub() Oeffnen()
        FlowLayoutPanel1.Controls.Add(Knopf)
    End Sub

End Class
