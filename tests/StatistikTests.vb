Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class StatistikTests

    ''' <summary>
    ''' Read once for the class; draws dated in this year are the ones the update counts as current.
    ''' </summary>
    Private Shared ReadOnly Jahr As Integer = Date.Now.Year

    <Fact>
    Public Sub AktuellesJahrWirdGeladenUndGezaehlt()
        ' Two draws this year and one last year, the second with Jackpot in place of a GK1 amount.
        Dim Fenster = Aktualisieren(True, 1, Ziehung(7, Jahr, 1, "1111111111111", 3, "250"), Ziehung(14, Jahr, 2, "1021021021021", 0, "Jackpot"), Ziehung(20, Jahr - 1, 52, "2222222222222", 1, "900"))

        ' The update writes the current year's data to toto13 plus the year plus .txt under
        ' OrtEigeneDateien.
        Assert.True(File.Exists(OrtEigeneDateien & "toto13" & Jahr & ".txt"))
        Assert.EndsWith("Update erfolgreich beendet", Fenster.TextBox1.Text)
        Assert.Equal(2, AnzahlZiehungen13D) ' the draw of last year is dropped from the newest file
        ' Statistik13D(i, 1) holds the first field of draw i, the day, so 7 and 14 show both
        ' current draws in file order.
        Assert.Equal({"7", "14"}, {Statistik13D(1, 1), Statistik13D(2, 1)})
        ' A freshly opened update form reports the same count.
        Assert.Equal("Aktuelle Ziehung : 2", CType(Oeffnen("Statistik Online-Update", "Toto_Online_Update"), Toto_Online_Update).TextBox5.Text)
    End Sub

    <Fact>
    Public Sub UpdateAufNeuemRechnerUndZweitesUpdateLaufenDurch()
        ' OrtEigeneDateien does not exist yet, the second run deletes the zip and year file of the first
        Dim Fenster = Aktualisieren(False, 2, Ziehung(7, Jahr, 1, "1111111111111", 3, "250"))

        ' Without earlier year files, the update creates the folder itself, and after two presses
        ' the year file must still be in place.
        Assert.True(File.Exists(OrtEigeneDateien & "toto13" & Jahr & ".txt"))
        Assert.EndsWith("Update erfolgreich beendet", Fenster.TextBox1.Text)
        Assert.Equal(0, AnzahlZiehungen13D) ' toto132021.txt is missing, so the scan loads no year
    End Sub

    <Fact>
    Public Sub LinkWirdGespeichert()
        Dim Fenster = CType(Oeffnen("Statistik Online-Update", "Toto_Online_Update"), Toto_Online_Update)
        ' A random name gives a value that no earlier test can have saved.
        Fenster.TextBox6.Text = "http://127.0.0.1:8000/ew" & Guid.NewGuid().ToString("N") & ".zip"
        ' Button51 stores the link, and a new form instance has to show it.
        Fenster.Button51.PerformClick()

        Dim Neu = CType(Oeffnen("Statistik Online-Update", "Toto_Online_Update"), Toto_Online_Update)
        Assert.Equal(Fenster.TextBox6.Text, Neu.TextBox6.Text)
        ' The count line follows whatever AnzahlZiehungen13D the previous tests left behind.
        Assert.Equal("Aktuelle Ziehung : " & AnzahlZiehungen13D, Neu.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub LoeschenUndWiederherstellenVerlangtRegistrierung()
        Dim Fenster = CType(Oeffnen("Statistik Online-Update", "Toto_Online_Update"), Toto_Online_Update)
        ' Button1 is refused before registration, and TextBox4 stays empty because nothing ran.
        Dim Texte = Meldungen(Sub() Fenster.Button1.PerformClick())

        Assert.Equal({"Information: Sie können erst nach einer Registrierung der Software ein Update ausführen"}, Texte)
        Assert.Equal("", Fenster.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub SortierknoepfeOrdnenNachIhremSchluessel()
        ' Tag 1..3 names the draw; keys: GK1 250/5000/Jackpot, VA 10/12/11, Rang-1-Treffer 12/0/3,
        ' Trefferbild 13 ones / 3 ones / 0 ones
        Aktualisieren(True, 1, Ziehung(1, Jahr, 10, "1111111111111", 12, "250"), Ziehung(2, Jahr, 12, "1110000000222", 0, "5000"), Ziehung(3, Jahr, 11, "0000000000000", 3, "Jackpot"))
        Dim Fenster = CType(Oeffnen("Statistik sortieren", "StatistikSortierung"), StatistikSortierung)
        ' Presses a sort button and reads column 1 of every row, the Tag that names each draw.
        Dim Reihenfolge = Function(Knopf As Button)
                              Knopf.PerformClick()
                              Return String.Concat(Fenster.ListView1.Items.Cast(Of ListViewItem)().Select(Function(z) z.SubItems(1).Text))
                          End Function

        Assert.Equal("123", Reihenfolge(Fenster.Button3))
        ' The expected orders fit Button2 sorting by the GK1 key ascending on its first press,
        ' with the Jackpot draw first, then 250, then 5000, and descending on the next press,
        ' which gives 213.
        Assert.Equal("312", Reihenfolge(Fenster.Button2))
        ' VA ascending 10, 11, 12 gives 132; Rang-1 hits 0, 3, 12 give 231; the Trefferbild with
        ' 0, 3 and 13 ones gives 321.
        Assert.Equal("132", Reihenfolge(Fenster.Button4))
        Assert.Equal("231", Reihenfolge(Fenster.Button5))
        Assert.Equal("321", Reihenfolge(Fenster.Button6))
        Assert.Equal("123", Reihenfolge(Fenster.Button1))
        Assert.Equal("213", Reihenfolge(Fenster.Button2))
        ' A one-digit GK1 gets a six-character key too, so it sorts before a two-digit one.
        Aktualisieren(True, 1, Ziehung(1, Jahr, 10, "1111111111111", 0, "50"), Ziehung(2, Jahr, 12, "1111111111111", 0, "5"))
        Fenster = CType(Oeffnen("Statistik sortieren", "StatistikSortierung"), StatistikSortierung)
        Fenster.Button3.PerformClick()
        ' 000005 before 000050 puts draw 2 first.
        Assert.Equal("21", Reihenfolge(Fenster.Button2))
        Assert.Equal({"000005", "000050"}, Fenster.ListView1.Items.Cast(Of ListViewItem)().Select(Function(z) z.Text))
    End Sub

    <Fact>
    Public Sub StatistikManuellOeffnet()
        Dim Fenster = CType(Oeffnen("Statistik manuell", "Statistikmanuell"), Statistikmanuell)
        Assert.True(Fenster.Visible)
        Assert.NotNull(Fenster.ListView1)
    End Sub

    <Fact>
    Public Sub NeuereVersionWirdBeimOeffnenHeruntergeladen()
        Dim Version = Global.Mivovel.My.Application.Info.Version
        Dim Einstellungen = Global.Mivovel.My.MySettings.Default
        ' A fresh folder, so the downloaded file cannot be one left by an earlier run.
        OrtEigeneDateien = NeuerOrdner()
        ' The setup file is a short byte array, compared byte by byte after the download.
        Dim Dateien As New Dictionary(Of String, Byte()) From {{"/Mivovel-Setup.exe", {77, 90, 1}}}
        Using Hoerer = Server(Dateien)
            Dim Adresse = Hoerer.Prefixes.First()
            ' Added after Server returns because the text contains the chosen port; the listener
            ' looks up this same dictionary on every request. A major version one above the
            ' running one makes the offer newer.
            Dateien("/mivovel.txt") = Encoding.UTF8.GetBytes(Version.Major + 1 & ".0.0" & vbCrLf & Adresse & "Mivovel-Setup.exe")
            Einstellungen.UpdateURL = Adresse & "mivovel.txt"
            ' AutoUpdate makes the update form check and download as soon as it opens.
            Einstellungen.AutoUpdate = True
            Try
                Dim Fenster As Totoupdater = Nothing
                ' Two boxes are answered with Yes: the question whether to update and the notice
                ' naming the saved setup path.
                Dim Texte = Bedienen(2, Sub() Fenster = CType(Oeffnen("Programm-Update", "Totoupdater"), Totoupdater))
                ' The download finishes in the background, so this waits, pumping messages, until
                ' the progress bar hides.
                Warten(Function() Not Fenster.ProgressBar1.Visible)

                Assert.Equal({77, 90, 1}, File.ReadAllBytes(OrtEigeneDateien & "Mivovel-Setup.exe").Select(Function(b) CInt(b)))
                Assert.Contains("Wollen Sie", Texte(0))
                Assert.Contains(OrtEigeneDateien & "Mivovel-Setup.exe", Texte(1))
                Assert.False(Fenster.ProgressBar1.Visible)
            Finally
                ' Reset so that later tests which open the update form do not start a download.
                Einstellungen.AutoUpdate = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GleicheVersionOderKeinServerErgibtKeinUpdate()
        Dim Version = Global.Mivovel.My.Application.Info.Version
        ' The served text carries exactly the running version. The second address uses a port
        ' whose listener FreierPort has already stopped, so nothing answers there.
        Using Hoerer = Server(New Dictionary(Of String, Byte()) From {{"/mivovel.txt", Encoding.UTF8.GetBytes(Version.ToString() & vbCrLf & "http://127.0.0.1:1/x.exe")}})
            For Each Adresse In {Hoerer.Prefixes.First() & "mivovel.txt", "http://127.0.0.1:" & FreierPort() & "/mivovel.txt"}
                Global.Mivovel.My.MySettings.Default.UpdateURL = Adresse
                Dim Fenster = CType(Oeffnen("Programm-Update", "Totoupdater"), Totoupdater)
                ' Button1 starts the check by hand, and one message box is awaited.
                Dim Texte = Bedienen(1, Sub() Fenster.Button1.PerformClick())

                ' An equal version and an unreachable server end in the same message.
                Assert.Equal({"Konnte Update nicht durchführen"}, Texte)
            Next
        End Using
    End Sub

    ''' <summary>A statistics line: day, month 3, year, event no., results, stake, rank-1 winners and GK1, ranks 2-4.</summary>
    Private Shared Function Ziehung(Tag As Integer, ZJahr As Integer, VA As Integer, Ergebnis As String, Rang1 As Integer, GK1 As String) As String
        ' For example, Ziehung(7, Jahr, 1, ...) gives 7, 3, the year, 1, the thirteen result signs
        ' one per field, 1000000, the rank-1 count and the GK1 text, then six fixed rank 2 to 4
        ' fields, all separated by tabs.
        Return String.Join(vbTab, {Tag.ToString(), "3", ZJahr.ToString(), VA.ToString()}.Concat(Ergebnis.Select(Function(c) c.ToString())).Concat({"1000000", Rang1.ToString(), GK1, "40", "3000", "500", "150", "4000", "20"}))
    End Function

    ''' <summary>Serves ew.txt with these draws zipped, points OrtEigeneDateien at a new folder (with
    ''' header-only files 2021 to last year if Vorjahre), presses Button3 Mal times and asserts that no
    ''' message box came up.</summary>
    Private Shared Function Aktualisieren(Vorjahre As Boolean, Mal As Integer, ParamArray Ziehungen() As String) As Toto_Online_Update
        OrtEigeneDateien = NeuerOrdner()
        If Vorjahre Then
            Directory.CreateDirectory(OrtEigeneDateien)
            ' Each earlier year gets a file holding only a header line, so the scan finds those
            ' years without any draws.
            For J = 2021 To Jahr - 1
                File.WriteAllText(OrtEigeneDateien & "toto13" & J & ".txt", "Kopf" & vbCrLf)
            Next
        End If
        Dim Zip As New MemoryStream()
        ' leaveOpen True keeps Zip usable after the archive is disposed. The archive writes its
        ' directory on dispose, so ToArray must come after this block, and the writer must close
        ' first so that the entry is complete.
        Using Archiv As New Compression.ZipArchive(Zip, Compression.ZipArchiveMode.Create, True)
            Using Schreiber As New StreamWriter(Archiv.CreateEntry("ew.txt").Open())
                Schreiber.Write("Kopf" & vbCrLf & String.Join(vbCrLf, Ziehungen) & vbCrLf)
            End Using
        End Using
        ' The listener stops when Using ends after Return, so it only lives while the button
        ' presses run.
        Using Hoerer = Server(New Dictionary(Of String, Byte()) From {{"/ew.zip", Zip.ToArray()}})
            Dim Fenster = CType(Oeffnen("Statistik Online-Update", "Toto_Online_Update"), Toto_Online_Update)
            Fenster.TextBox6.Text = Hoerer.Prefixes.First() & "ew.zip"
            For i = 1 To Mal
                ' Each press must finish without a message box.
                Assert.Empty(Meldungen(Sub() Fenster.Button3.PerformClick()))
            Next
            Return Fenster
        End Using
    End Function

    Private Shared Function NeuerOrdner() As String
        ' Ends with a separator because callers append file names directly; the folder itself is
        ' not created.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString()) & Path.DirectorySeparatorChar
    End Function

    Private Shared Function FreierPort() As Integer
        ' Port 0 lets the system pick a free port, and stopping releases it for the caller to
        ' bind.
        Dim Sucher As New TcpListener(IPAddress.Loopback, 0)
        Sucher.Start()
        FreierPort = CType(Sucher.LocalEndpoint, IPEndPoint).Port
        Sucher.Stop()
    End Function

    ''' <summary>Serves the given paths on 127.0.0.1 at a free port until disposed.</summary>
    Private Shared Function Server(Dateien As Dictionary(Of String, Byte())) As HttpListener
        Dim Hoerer As New HttpListener()
        Hoerer.Prefixes.Add("http://127.0.0.1:" & FreierPort() & "/")
        Hoerer.Start()
        ' The loop runs on a pool thread. GetContext blocks until a request arrives; once the
        ' listener is disposed it throws, and Exit Do ends the loop.
        Task.Run(Sub()
                     Do While Hoerer.IsListening
                         Try
                             Dim Anfrage = Hoerer.GetContext()
                             Dim Inhalt As Byte() = Nothing
                             ' Request paths are looked up exactly as given, leading slash
                             ' included, and anything else gets 404.
                             If Dateien.TryGetValue(Anfrage.Request.Url.AbsolutePath, Inhalt) Then
                                 ' ContentLength64 is set before writing so the body is sent with
                                 ' a fixed length.
                                 Anfrage.Response.ContentLength64 = Inhalt.Length
                                 Anfrage.Response.OutputStream.Write(Inhalt, 0, Inhalt.Length)
                             Else
                                 Anfrage.Response.StatusCode = 404
                             End If
                             Anfrage.Response.Close()
                         Catch
                             Exit Do
                         End Try
                     Loop
                 End Sub)
        Return Hoerer
    End Function

    Private Shared Sub Warten(Bedingung As Func(Of Boolean))
        ' Returns after 30 seconds even if the condition never holds, leaving the asserts that
        ' follow to fail.
        Dim Ende = Date.Now.AddSeconds(30)
        Do Until Bedingung() OrElse Date.Now > Ende
            ' The test and the UI share one thread, so DoEvents lets timer ticks and queued work
            ' run while the test waits.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Runs Aktion, answers "Ja" to each message box (from any thread) until Anzahl came up
    ''' and returns their texts.</summary>
    Private Shared Function Bedienen(Anzahl As Integer, Aktion As Action) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 ' Only boxes whose DialogResult is still None are taken, so a box
                                 ' is not counted twice before it closes.
                                 For Each Fenster In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = System.Windows.Forms.DialogResult.None).ToList()
                                     Texte.Add(CStr(Fenster.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Fenster)))
                                     ' Setting DialogResult on a modal form closes it with that
                                     ' answer.
                                     Fenster.DialogResult = System.Windows.Forms.DialogResult.Yes
                                 Next
                             End Sub
        Uhr.Start()
        Try
            Aktion()
            ' Boxes may appear after Aktion returns, from work still running, so the timer keeps
            ' answering until Anzahl texts are in or the wait times out.
            Warten(Function() Texte.Count >= Anzahl)
        Finally
            Uhr.Stop()
        End Try
        Return Texte
    End Function

End Class
