' Downloads yearly Toto statistics files named toto13<year>.txt and loads them into the shared
' statistics arrays. Button1_Click deletes the local files, fetches fixed yearly URLs, then
' fetches a zip for the current year from the user's link. It then extracts the zip and rebuilds
' Statistik13Dsingle, Statistik13D and AnzahlZiehungen13D from DWette-2020.txt plus every
' consecutive yearly file. Button3_Click does the same for one chosen year from one of two sources
' and then runs the same rebuild. The link in TextBox6 is read from isolated storage on Load and
' written there by Button51_Click.
Imports System.IO
Imports System.Net
Imports Microsoft.VisualBasic.FileIO
Imports System.IO.IsolatedStorage

''' <summary>
''' Form that works on module-level state it does not declare: OrtEigeneDateien as the target folder
''' prefix (used with a trailing separator), the statistics arrays, their row count
''' AnzahlZiehungen13D, and i3.
''' </summary>
Public Class Toto_Online_Update
    ''' <summary>
    ''' Full refresh: wipe local yearly files, download them again, download and unpack the current
    ''' year, then rebuild the in-memory statistics from scratch.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Nothing is deleted or downloaded for an unregistered copy.
        If registriert = False Then
            MessageBox.Show("Sie können erst nach einer Registrierung der Software ein Update ausführen", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        TextBox4.Text = ""
        Dim Jahr_update As Integer
        Dim Jahr_aktuell As Integer

        ' Only the exact result "keine" stops the update; any other value goes on to the
        ' downloads.
        Dim fg As String = GetInternetConnectionType()
        If fg = "keine" Then
            MessageBox.Show("Keine Internetverbindung gefunden!", "Info")
            Exit Sub
        End If

        ' The wait cursor is reset on the download and extraction error exits and at the end of
        ' the handler.
        Cursor.Current = Cursors.WaitCursor


        TextBox4.Text = "Löschen der Statistik ... bitte warten" + vbCrLf

        If Not System.IO.Directory.Exists(OrtEigeneDateien) Then
            System.IO.Directory.CreateDirectory(OrtEigeneDateien)
        End If

        ' Deleting toto132021 to toto132034 before downloading means only files fetched in this
        ' run are found by the consecutive-year scan further down.
        If System.IO.File.Exists(OrtEigeneDateien & "toto132021.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132021.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132022.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132022.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132023.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132023.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132024.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132024.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132025.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132025.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132026.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132026.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132027.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132027.txt")
        End If

        If System.IO.File.Exists(OrtEigeneDateien & "toto132028.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132028.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132029.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132029.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132030.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132030.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132031.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132031.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132032.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132032.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132033.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132033.txt")
        End If
        If System.IO.File.Exists(OrtEigeneDateien & "toto132034.txt") Then
            System.IO.File.Delete(OrtEigeneDateien & "toto132034.txt")
        End If


        TextBox4.AppendText("Löschen der Statistik erfolgreich ... bitte warten" + vbCrLf)

        TextBox4.AppendText("Beginn des Updates über Statistikdienst.example ... bitte warten" + vbCrLf)

        ' Counts files downloaded in the loop below; shown to the user as imported records.
        Dim g As Integer = 0

        ' The year is incremented before each download, so the first file is 2021 and the last
        ' attempt is the current year plus one. Example: in 2025 the loop tries 2021 through 2026.
        Jahr_update = 2020

        Try
            Do While Jahr_update <= Date.Today.Year
                Jahr_update = Jahr_update + 1
                ' The query string carries Benutzername followed by today's day of month, e.g. a
                ' user name plus "7" on the 7th.
                Dim quellpfad As String = "https://www.statistikdienst.example/tupdate/toto13" + Jahr_update.ToString() + ".txt" + "?log=" + Benutzername + Date.Today.Day.ToString()
                Dim webClient As New WebClient()
                webClient.DownloadFile(quellpfad, OrtEigeneDateien & "toto13" + Jahr_update.ToString() + ".txt")
                TextBox4.AppendText("Das Update der Datei: toto13" + Jahr_update.ToString() + ".txt war erfolgreich." + vbCrLf)
                g = g + 1
            Loop
        Catch ex As WebException
            ' The Try wraps the whole loop, so the first failed year ends all further yearly
            ' downloads. Failures here are only written to the console, not to TextBox4.
            If ex.Status = WebExceptionStatus.ConnectFailure Then
                Console.WriteLine("Haben Sie eine Firewall, sind Sie Online ,keine Verbindung vorhanden!")
            End If
            Console.Write(ex.ToString())
        End Try

        TextBox4.AppendText("Das Update der Statistik über Statistikdienst.example ist beendet." + vbCrLf)
        TextBox4.AppendText("Es wurden " + g.ToString() + " Datensätze importiert." + vbCrLf)

        TextBox4.AppendText("Es wird nun das aktuelle Jahr über den eingestellten Link aktualisiert." + vbCrLf)

        ' The current year names the zip and the extracted text file below.
        Jahr_aktuell = DateAndTime.Today.Year

        Try
            ' The source is the link held in TextBox6, which Load fills from isolated storage.
            Dim quellpfad As String = TextBox6.Text
            ' ServicePointManager settings are process-wide, so this callback and TLS 1.2 also
            ' apply to later web requests made anywhere in the process.
            ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf ValidateCertificate)
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClient As New WebClient()
            webClient.Credentials = CredentialCache.DefaultNetworkCredentials
            webClient.Headers.Add(HttpRequestHeader.UserAgent, "Mivovel 2023; www.statistikdienst.example")
            ' Saved as toto13<year>.zip in OrtEigeneDateien; this is the file extracted after the
            ' pause.
            webClient.DownloadFile(quellpfad, OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".zip")
        Catch ex As WebException
            If ex.Status = WebExceptionStatus.ConnectFailure Then
                TextBox4.AppendText("Haben Sie eine Firewall, sind Sie Online ,keine Verbindung vorhanden!")
            End If
            TextBox4.AppendText(ex.ToString())
            Cursor.Current = Cursors.Default
            TextBox4.AppendText("Der Download der Datei " + OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".zip" + " ist fehlgeschlagen." + vbCrLf)

            ' A failed download stops the handler before extraction or reloading, so the in-memory
            ' statistics are left as they were.
            Exit Sub
        End Try

        TextBox4.AppendText("Der Download war erfolgreich und ist beendet." + vbCrLf)

        TextBox4.AppendText("Pause von 3 Sekunden! Warten bis Datei abgespeichert ist!" + vbCrLf)

        ' Sleep blocks the UI thread; the form does not repaint during the pause.
        System.Threading.Thread.Sleep(3001)

        Try

            Dim sourceFolder As String = ""
            Dim zipFile As String = OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".zip"
            ' With sourceFolder empty the zip is unpacked directly into OrtEigeneDateien.
            Dim extractPath As String = OrtEigeneDateien + sourceFolder
            ' ExtractToDirectory throws if the target file of any entry already exists in
            ' OrtEigeneDateien. An ew.txt left from an earlier run is removed first; any other
            ' leftover file still ends the handler here.
            If System.IO.File.Exists(OrtEigeneDateien & "ew.txt") Then
                System.IO.File.Delete(OrtEigeneDateien & "ew.txt")
            End If
            System.IO.Compression.ZipFile.ExtractToDirectory(zipFile, extractPath)

            Try
                ' With RadioButton2 the existing yearly text file is removed so the rename below
                ' has a free target name. RenameFile fails when the target already exists. Both
                ' operands of And are evaluated.
                If (System.IO.File.Exists(OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".txt") And RadioButton2.Checked = True) Then
                    System.IO.File.Delete(OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".txt")
                End If
            Catch ex As Exception
                MessageBox.Show("Fehler beim löschen der Datei " & OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".txt   " + ex.Message, "Löschen Fehler", MessageBoxButtons.OK)
                Cursor.Current = Cursors.Default
                Exit Sub
            End Try
            Try
                ' A second pause before renaming the extracted file.
                System.Threading.Thread.Sleep(2001)
                If (RadioButton2.Checked = True) Then
                    ' Only with RadioButton2 is the extracted ew.txt renamed to the yearly name;
                    ' otherwise the zip entries keep the names they were extracted with.
                    My.Computer.FileSystem.RenameFile(OrtEigeneDateien & "ew.txt", "toto13" & Jahr_aktuell.ToString & ".txt")
                End If
            Catch ex As Exception
                MessageBox.Show("Fehler beim Umbenennen toto13" & Jahr_aktuell.ToString & ".txt :   " + ex.Message, "Umbenennung-Fehler", MessageBoxButtons.OK)
                Cursor.Current = Cursors.Default
                Exit Sub
            End Try

        Catch ex As Exception
            MessageBox.Show("Fehler beim Extrahieren toto13" & Jahr_aktuell.ToString & ".txt :   " + ex.Message, "Extrahierfehler", MessageBoxButtons.OK)
            Cursor.Current = Cursors.Default
            Exit Sub
        End Try

        TextBox4.AppendText("Es wurde die " & OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".txt Datei erstellt." + vbCrLf)

        TextBox4.AppendText("Statistik Update erfolgreich beendet")


        ' laden Dreizehner Wette Statistik
        Try
            ' The base file under GetPath()\Statistik is reloaded first, and the yearly files are
            ' appended after its rows.
            Dim Dateiname As String = GetPath() + "Statistik\" & "DWette-2020.txt"
            Using fs As New FileStream(Dateiname, FileMode.Open, FileAccess.Read)
                Dim fr As New StreamReader(fs)
                Dim f As String
                Dim arr() As String
                ' The first line is a header and is skipped.
                f = fr.ReadLine

                ' Jahr_update is reused here as the row counter; rows in the arrays start at 1.
                Jahr_update = 0
                Do
                    f = fr.ReadLine
                    If IsNothing(f) Then Exit Do
                    arr = f.Split(vbTab)
                    Jahr_update = Jahr_update + 1
                    ' Fields 0 to 25 of each tab-separated line go into columns 1 to 26 of both
                    ' arrays. A line with fewer than 26 fields throws, which ends the load with
                    ' the message below; AnzahlZiehungen13D then keeps its earlier value.
                    For i As Integer = 1 To 26
                        Statistik13Dsingle(Jahr_update, i) = arr(i - 1)
                        Statistik13D(Jahr_update, i) = arr(i - 1)
                    Next
                Loop
                ' The row count becomes the number of data lines read, which is where the yearly
                ' files start appending.
                AnzahlZiehungen13D = Jahr_update
                fr.Close()
                fs.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("Beim laden der Dreizehnerwette Statistik Dateien : DWette2020.txt ist ein Fehler aufgeteten bei : " & Jahr_update.ToString & " - ", "Ladefehler", MessageBoxButtons.OK)
        End Try

        ' Finds the first missing year from 2021 upward. Example: files for 2021, 2022 and 2023
        ' present and 2024 absent gives 2024, so 2021 to 2023 are read. A gap ends the scan, and
        ' later years are not loaded.
        Jahr_aktuell = 2021
        Do While System.IO.File.Exists(OrtEigeneDateien & "toto13" & Jahr_aktuell.ToString & ".txt")
            Jahr_aktuell = Jahr_aktuell + 1
        Loop

        Try
            ' Walks the years found by the scan in ascending order so rows are appended in year
            ' order.
            i3 = 2021
            Do While i3 <= (Jahr_aktuell - 1)
                Dim Dateiname As String = OrtEigeneDateien & "toto13" + i3.ToString + ".txt"
                If IO.File.Exists(Dateiname) Then
                    Using fs As New FileStream(Dateiname, FileMode.Open, FileAccess.Read)
                        Dim fr As New StreamReader(fs)
                        Dim f As String
                        Dim arr() As String
                        f = fr.ReadLine
                        ' Each file continues numbering after the rows already loaded.
                        Jahr_update = AnzahlZiehungen13D
                        Do
                            f = fr.ReadLine
                            If IsNothing(f) Then Exit Do
                            arr = f.Split(vbTab)
                            Jahr_update = Jahr_update + 1
                            For i As Integer = 1 To 26

                                '    Ziehung Jahr_Tag Gew.R I2 Gew.R I2 Superzahl SSZ Blatt2 Gew Quote2 Ueberschuss

                                If ((i = 3) And (arr(i - 1) <= (Jahr_aktuell - 2).ToString) And (i3 = (Jahr_aktuell - 1))) Then
                                    ' Applies only to the last year's file: a row whose third
                                    ' field compares, as text, at or below the year two before the
                                    ' scan end is dropped by taking back the row counter. Example:
                                    ' scan end 2024, last file 2023, threshold "2022"; a row with
                                    ' "2022" is dropped, "2023" is kept. Columns 1 and 2 of the
                                    ' dropped row were already written and are overwritten by the
                                    ' next row.
                                    Jahr_update = Jahr_update - 1
                                    Exit For
                                End If

                                ' A "Jackpot" entry becomes "0" before it is stored.
                                If (arr(i - 1) = "Jackpot") Then
                                    arr(i - 1) = "0"
                                End If

                                'wenn zu viele abgezogen worden sind ....
                                Try
                                    ' If a field cannot be stored, a zero is written instead, so
                                    ' one bad field does not end the load of the file.
                                    Statistik13Dsingle(Jahr_update, i) = arr(i - 1)
                                Catch ex As Exception
                                    Statistik13Dsingle(Jahr_update, i) = 0.0
                                End Try
                                Try
                                    Statistik13D(Jahr_update, i) = arr(i - 1)
                                Catch ex As Exception
                                    Statistik13D(Jahr_update, i) = "0"
                                End Try

                            Next
                        Loop
                        ' Updated after each file so the next year appends after it.
                        AnzahlZiehungen13D = Jahr_update
                        fr.Close()
                        fs.Close()
                    End Using
                End If
                i3 = i3 + 1
            Loop

        Catch ex As Exception
            MessageBox.Show("Beim laden der Update Toto Statistik Dateien ist ein Fehler aufgeteten " & OrtEigeneDateien & "toto13" + Jahr_aktuell.ToString() + ".txt", "Ladefehler", MessageBoxButtons.OK)
            ' Jahr_update was already incremented for the row that failed, so subtracting one
            ' leaves out that partly filled row.
            AnzahlZiehungen13D = Jahr_update - 1
        End Try


        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the current row count, presets the year selector to today's year, and restores the
    ''' saved link into TextBox6.
    ''' </summary>
    Private Sub Toto_Online_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TextBox5.Text = "Aktuelle Ziehung : " + AnzahlZiehungen13D.ToString
        NumericUpDown3.Value = Today.Year

        Try
            ' User-and-assembly scope, the same store that GetUserStoreForAssembly returns in
            ' Button51_Click.
            Dim isoStore As IsolatedStorageFile = IsolatedStorageFile.GetStore(IsolatedStorageScope.User Or IsolatedStorageScope.Assembly, Nothing, Nothing)
            Dim isoFileNames As String() = isoStore.GetFileNames("Statistik_Update.txt")
            ' Opening with FileMode.Open throws when the file has never been saved; the empty
            ' Catch then leaves TextBox6 with its designer value.
            Dim myIsolatedFileStream As New IsolatedStorageFileStream("Statistik_Update.txt", FileMode.Open, isoStore)
            Dim myIsoFileReader As New StreamReader(myIsolatedFileStream)
            Dim nameE As String
            For Each nameE In isoFileNames
                If nameE = "Statistik_Update.txt" Then
                    ' Only the first line of the stored file is used as the link.
                    TextBox6.Text = myIsoFileReader.ReadLine()
                End If
            Next
            myIsoFileReader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the link in TextBox6 so Load can restore it next time.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Try

            ' alles speichern in isoStore:
            Dim isoStore As IsolatedStorageFile = IsolatedStorageFile.GetUserStoreForAssembly()
            ' FileMode.Create replaces any earlier stored link.
            Dim myIsolatedFileStream As New IsolatedStorageFileStream("Statistik_Update.txt", FileMode.Create, isoStore)
            Dim myIsoFileWriter As New StreamWriter(myIsolatedFileStream)
            myIsoFileWriter.Write(TextBox6.Text)

            myIsoFileWriter.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler bei Abspeichern der Daten", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Accepts a server certificate only when the TLS handshake reported no policy errors at all.
    ''' </summary>
    Private Shared Function ValidateCertificate(ByVal sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Downloads and unpacks the zip for the year chosen in NumericUpDown3, then rebuilds the
    ''' statistics the same way as Button1_Click. Unlike Button1_Click it deletes no yearly files
    ''' and needs no registration.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'alte Sachen loeschen
        TextBox1.Text = ""
        Dim fg As String = GetInternetConnectionType()
        Dim Zaehler As Integer = 0
        If fg = "keine" Then
            MessageBox.Show("Keine Internetverbindung gefunden!", "Info")
            Exit Sub
        End If

        ' Looks for the previous year's digits in the link, searching from index 1, or 0 when the
        ' text is empty. Example: year 2024 searches for "2023"; a match past position 40 asks for
        ' confirmation, while no match (-1) or an earlier one does not.
        Dim i4 As Integer = TextBox6.Text.IndexOf((NumericUpDown3.Value - 1).ToString, Math.Min(1, TextBox6.Text.Length))
        If i4 > 40 Then
            If (MessageBox.Show("Wollen Sie dies wirklich? Achten Sie auf den Dateinamen und der Jahrreszahl!", "Info", MessageBoxButtons.OKCancel) = DialogResult.Cancel) Then
                Exit Sub
            End If
        End If


        Cursor.Current = Cursors.WaitCursor

        If Not System.IO.Directory.Exists(OrtEigeneDateien) Then
            System.IO.Directory.CreateDirectory(OrtEigeneDateien)
        End If

        TextBox1.Text = "update läuft... bitte warten" & vbCrLf

        ' The selected year names the downloaded zip and the text file it becomes.
        Dim Jahr_update As Integer = Convert.ToInt32(NumericUpDown3.Value)

        Dim quellpfad As String = String.Empty
        ' RadioButton2 uses the stored link as is; RadioButton1 appends toto13<year>.zip to the
        ' base address in TextBox7. If neither is checked the address stays empty.
        If RadioButton2.Checked Then
            quellpfad = TextBox6.Text
        End If
        If RadioButton1.Checked Then
            quellpfad = TextBox7.Text & "toto13" & Jahr_update.ToString & ".zip"
        End If

        Try
            Try
                ' Any zip left from an earlier run is removed before downloading to the same name.
                If (System.IO.File.Exists(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".zip")) Then
                    System.IO.File.Delete(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".zip")
                End If
            Catch ex As Exception
                MessageBox.Show("Fehler beim löschen der Datei " & OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".zip    " + ex.Message, "Löschen Fehler", MessageBoxButtons.OK)
                Cursor.Current = Cursors.Default
                Exit Sub
            End Try

            ' Same process-wide certificate check and TLS 1.2 setting as in Button1_Click.
            ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf ValidateCertificate)
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim webClient As New WebClient()
            webClient.Credentials = CredentialCache.DefaultNetworkCredentials
            webClient.Headers.Add(HttpRequestHeader.UserAgent, "Renvanex; www.statistikdienst.example")
            webClient.DownloadFile(quellpfad, OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".zip")
        Catch ex As WebException
            If ex.Status = WebExceptionStatus.ConnectFailure Then
                TextBox1.AppendText("Haben Sie eine Firewall, sind Sie Online ,keine Verbindung vorhanden!")
            End If
            TextBox1.AppendText(ex.ToString())
            Cursor.Current = Cursors.Default
            TextBox1.AppendText("Der Download der Datei " + quellpfad + " ist fehlgeschlagen." + vbCrLf)
            Exit Sub
        End Try

        TextBox1.AppendText("Der Download ist beendet." & vbCrLf)

        TextBox1.AppendText("Pause von 3 Sekunden! Warten bis Datei abgespeichert ist!" + vbCrLf)

        System.Threading.Thread.Sleep(3001)

        Try
            Try
                ' With RadioButton1 the zip is expected to contain the yearly text file itself, so
                ' the old copy is removed first to let extraction create it.
                If (System.IO.File.Exists(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt") And RadioButton1.Checked = True) Then
                    System.IO.File.Delete(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt")
                End If
            Catch ex As Exception
                MessageBox.Show("Fehler beim löschen der Datei " & OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt   " + ex.Message, "Löschen Fehler", MessageBoxButtons.OK)
                Cursor.Current = Cursors.Default
                Exit Sub
            End Try
            Dim sourceFolder As String = ""
            Dim zipFile As String = OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".zip"
            Dim extractPath As String = OrtEigeneDateien + sourceFolder

            ' Unpacks straight into OrtEigeneDateien. ExtractToDirectory throws if any entry's
            ' target file already exists there.
            System.IO.Compression.ZipFile.ExtractToDirectory(zipFile, extractPath)

        Catch ex As Exception
            MessageBox.Show("Fehler beim entpacken der Datei " & OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt   " + ex.Message, "Löschen Fehler", MessageBoxButtons.OK)
            Cursor.Current = Cursors.Default
            Exit Sub
        End Try

        Try
            ' With RadioButton2 the old yearly file is removed after extraction so the extracted
            ' file can be renamed to its name.
            If (System.IO.File.Exists(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt") And RadioButton2.Checked = True) Then
                System.IO.File.Delete(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt")
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim löschen der Datei " & OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt   " + ex.Message, "Löschen Fehler", MessageBoxButtons.OK)
            Cursor.Current = Cursors.Default
            Exit Sub
        End Try

        Try
            System.Threading.Thread.Sleep(1001)
            ' With RadioButton2 the extracted file may be named ew_bw.txt or ew.txt; whichever
            ' exists is renamed to toto13<year>.txt.
            If ((RadioButton2.Checked = True) And (System.IO.File.Exists(OrtEigeneDateien + "ew_bw.txt"))) Then
                My.Computer.FileSystem.RenameFile(OrtEigeneDateien & "ew_bw.txt", "toto13" & Jahr_update.ToString & ".txt")
            End If
            If ((RadioButton2.Checked = True) And (System.IO.File.Exists(OrtEigeneDateien + "ew.txt"))) Then
                My.Computer.FileSystem.RenameFile(OrtEigeneDateien & "ew.txt", "toto13" & Jahr_update.ToString & ".txt")
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim Umbenennen toto13" & Jahr_update.ToString & ".txt :   " + ex.Message, "Extrahierfehler", MessageBoxButtons.OK)
            Cursor.Current = Cursors.Default
            Exit Sub
        End Try
        TextBox1.AppendText("Es wurde die " & OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt Datei erstellt." & vbCrLf)

        TextBox1.AppendText("Update erfolgreich beendet")

        ' laden Dreizehner Wette Statistik
        Try
            ' Same rebuild as in Button1_Click, with Zaehler as the row counter: base file first,
            ' then the consecutive yearly files.
            Dim Dateiname As String = GetPath() + "Statistik\" & "DWette-2020.txt"
            Using fs As New FileStream(Dateiname, FileMode.Open, FileAccess.Read)
                Dim fr As New StreamReader(fs)
                Dim f As String
                Dim arr() As String
                f = fr.ReadLine

                Zaehler = 0
                Do
                    f = fr.ReadLine
                    If IsNothing(f) Then Exit Do
                    arr = f.Split(vbTab)
                    Zaehler = Zaehler + 1
                    For i As Integer = 1 To 26
                        Statistik13Dsingle(Zaehler, i) = arr(i - 1)
                        Statistik13D(Zaehler, i) = arr(i - 1)
                    Next
                Loop
                AnzahlZiehungen13D = Zaehler
                fr.Close()
                fs.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("Beim laden der Dreizehnerwette Statistik Dateien : DWette2020.txt ist ein Fehler aufgeteten bei : " & Zaehler.ToString & " - ", "Ladefehler", MessageBoxButtons.OK)
        End Try

        ' Same consecutive-year scan from 2021; a missing year ends it.
        Jahr_update = 2021
        Do While System.IO.File.Exists(OrtEigeneDateien & "toto13" & Jahr_update.ToString & ".txt")
            Jahr_update = Jahr_update + 1
        Loop

        Try
            i3 = 2021
            Do While i3 <= (Jahr_update - 1)
                Dim Dateiname As String = OrtEigeneDateien & "toto13" + i3.ToString + ".txt"
                If IO.File.Exists(Dateiname) Then
                    Using fs As New FileStream(Dateiname, FileMode.Open, FileAccess.Read)
                        Dim fr As New StreamReader(fs)
                        Dim f As String
                        Dim arr() As String
                        f = fr.ReadLine
                        ' i3 starts at 2021 here, so Zaehler starts at AnzahlZiehungen13D and rows
                        ' are appended after those already loaded.
                        If i3 < 2011 Then
                            Zaehler = AnzahlZiehungen13D - 1
                        Else
                            Zaehler = AnzahlZiehungen13D
                        End If

                        Do
                            f = fr.ReadLine
                            If IsNothing(f) Then Exit Do
                            arr = f.Split(vbTab)
                            Zaehler = Zaehler + 1
                            For i As Integer = 1 To 26


                                ' Same rule as in Button1_Click: in the last year's file, rows
                                ' whose third field is at or below the scan end minus two,
                                ' compared as text, are not kept.
                                If ((i = 3) And (arr(i - 1) <= (Jahr_update - 2).ToString) And (i3 = (Jahr_update - 1))) Then
                                    Zaehler = Zaehler - 1
                                    Exit For
                                End If

                                If (arr(i - 1) = "Jackpot") Then
                                    arr(i - 1) = "0"
                                End If

                                'wenn zu viele abgezogen worden sind ....
                                Try
                                    ' A field that cannot be stored becomes zero instead of ending
                                    ' the load.
                                    Statistik13Dsingle(Zaehler, i) = arr(i - 1)
                                Catch ex As Exception
                                    Statistik13Dsingle(Zaehler, i) = 0.0
                                End Try
                                Try
                                    Statistik13D(Zaehler, i) = arr(i - 1)
                                Catch ex As Exception
                                    Statistik13D(Zaehler, i) = "0"
                                End Try

                            Next
                        Loop
                        AnzahlZiehungen13D = Zaehler
                        fr.Close()
                        fs.Close()
                    End Using
                End If
                i3 = i3 + 1
            Loop

        Catch ex As Exception
            MessageBox.Show("Beim laden der Update Toto Statistik Dateien ist ein Fehler aufgeteten " & OrtEigeneDateien & "toto13" + Jahr_update.ToString() + ".txt", "Ladefehler", MessageBoxButtons.OK)
            ' Zaehler already counts the row that failed, so the stored count stops one row before
            ' it.
            AnzahlZiehungen13D = Zaehler - 1
        End Try


        ' Reset here because the success path has no earlier cursor reset.
        Cursor.Current = Cursors.Default
    End Sub
End Class
