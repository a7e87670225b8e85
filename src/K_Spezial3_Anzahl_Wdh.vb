' Filters the program-wide tip rows in Tippreihen into Tippreihen2 by how many positions each row
' repeats. It also counts how many kept rows match a reference row typed into TextBox216, and
' persists settings and results. Button1_Click builds Tippreihen2 and AnzahlReihen2 from
' Tippreihen, AnzahlReihen and SystemZahl, using the inclusive range TF1 to TF0. Button2_Click
' writes Tippreihen2 to a chosen file, so it depends on that filtering having run first. TF1, TF0
' and TextBox216 are saved to the isolated-storage file Tippfolgen.dat and read back in the same
' order when the form loads.
Option Explicit On

Imports System.Security.Permissions
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.IO.BinaryWriter

Public Class K_Spezial3_Anzahl_Wdh

    ''' <summary>
    ''' Shows each row of Tippreihen as "Nr.: i - " followed by its SystemZahl values, each followed
    ''' by a space, then shows AnzahlReihen. The list is cleared first, so repeated clicks do not
    ''' append the rows again.
    ''' </summary>
    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        Dim z As Integer
        Dim n As Integer
        Dim liste As String
        ListBox1.Items.Clear()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        n = AnzahlReihen
        For i = 1 To n
            liste = ""
            For z = 1 To SystemZahl
                liste = liste & Tippreihen(i, z).ToString & " "
            Next z
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & liste)
        Next i

        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns the folder of the running assembly's first module by cutting that module's file name
    ''' off the end of its full path, keeping the trailing separator.
    ''' </summary>
    Public Shared Function GetPath() As String
        Dim mods() As System.Reflection.Module
        Dim mod_name As String
        Dim path As String
        Dim mod_path As String
        Dim mod_name_len As Integer

        ' Die Namen und Pfade der Laufzeitmodule ermitteln.
        mods = System.Reflection.Assembly.GetExecutingAssembly.GetModules
        mod_name = mods(0).Name
        mod_path = mods(0).FullyQualifiedName

        ' Den Pfad extrahieren.
        mod_name_len = mod_name.Length
        path = mod_path
        ' For example, a full path C:\Prog\Tipp.exe with the name Tipp.exe (8 characters) leaves
        ' C:\Prog\.
        path = path.Remove(path.Length - mod_name_len, mod_name_len)

        Return path
    End Function
    Private Sub Einstellungen_abspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Einstellungen_abspeichern.Click
        Try
            Dim isoStore As IsolatedStorageFile
            Dim isoStream As IsolatedStorageFileStream
            Dim writer As System.IO.BinaryWriter

            ' Der optimale Folderspeicher
            isoStore = IsolatedStorageFile.GetUserStoreForAssembly

            ' FileMode.Create replaces any earlier Tippfolgen.dat. The order of two bytes and then
            ' a length-prefixed string must match the read order in K_Spezial3_Anzahl_Wdh_Load.
            isoStream = New IsolatedStorageFileStream("Tippfolgen.dat", FileMode.Create, isoStore)
            writer = New System.IO.BinaryWriter(isoStream)
            ' Convert.ToByte throws if a value does not fit in 0 to 255. The Catch then shows the
            ' message, and nothing from that point on is written.
            writer.Write(Convert.ToByte(TF1.Value))
            writer.Write(Convert.ToByte(TF0.Value))
            writer.Write(TextBox216.Text)
            writer.Close()
        Catch expt As Exception
            MessageBox.Show(expt.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try

    End Sub


    ''' <summary>
    ''' Writes the row count and SystemZahl to a chosen file, then three bytes per row of
    ''' Tippreihen2, then nine more bytes and finally Tippsystem_Text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim file As FileStream
        Dim writer As BinaryWriter
        Dim Pfad As String
        Dim pos As Byte
        Dim liste1 As String
        Dim liste2 As String
        Dim liste3 As String
        Dim t1 As Byte
        Dim t2 As Byte
        Dim t3 As Byte
        Dim i As Integer
        Dim n As Integer

        Dim SaveFile As New SaveFileDialog
        SaveFile.InitialDirectory = GetPath()
        SaveFile.RestoreDirectory = False
        SaveFile.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"

        ' ShowDialog returns OK (1) or Cancel (2). And-ing with OK gives 1 for OK and 0 for
        ' Cancel, so only a confirmed dialog writes the file.
        If (SaveFile.ShowDialog And Windows.Forms.DialogResult.OK) Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Pfad = SaveFile.FileName
            file = New FileStream(Pfad, FileMode.Create, FileAccess.ReadWrite)
            writer = New BinaryWriter(file)

            writer.Write(AnzahlReihen2)
            writer.Write(SystemZahl)
            n = AnzahlReihen2
            For i = 1 To n
                ' Each row is split into three groups of five positions, each concatenated without
                ' separators. For example, values 1, 0, 2, 1, 1 give "10211".
                liste1 = Tippreihen2(i, 1) & Tippreihen2(i, 2) & Tippreihen2(i, 3) & Tippreihen2(i, 4) & Tippreihen2(i, 5)
                liste2 = Tippreihen2(i, 6) & Tippreihen2(i, 7) & Tippreihen2(i, 8) & Tippreihen2(i, 9) & Tippreihen2(i, 10)
                liste3 = Tippreihen2(i, 11) & Tippreihen2(i, 12) & Tippreihen2(i, 13) & Tippreihen2(i, 14) & Tippreihen2(i, 15)

                ' Each group is stored as its index in Vs (1 to 243), as one byte instead of five
                ' values. If several entries are equal, the last match wins.
                For pos = 1 To 243
                    If liste1 = Vs(pos) Then t1 = pos
                    If liste2 = Vs(pos) Then t2 = pos
                    If liste3 = Vs(pos) Then t3 = pos
                Next pos
                writer.Write(t1)
                writer.Write(t2)
                writer.Write(t3)
            Next i
            ' Nine copies of the last row's t1 follow the row data, so a reader of this format has
            ' to skip them before the closing string.
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)
            writer.Write(t1)

            'falls Tippsystem noch nicht abspeichert war
            If Tippsystem_Text = Nothing Then Tippsystem_Text = ""
            ' BinaryWriter.Write(String) throws on Nothing, so the check above makes the file
            ' always end with a length-prefixed string, possibly empty.
            writer.Write(Tippsystem_Text)

            writer.Close()
            file.Close()
        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Row 1 is always kept, and each later row p is kept when its number j of equal positions lies
    ''' between TF1 and TF0. With CheckBox1 checked, row p is compared with the last kept row.
    ''' Otherwise it is compared with row p-1 of Tippreihen, whether or not that row was kept.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim p As Integer
        Dim z As Integer
        Dim zz As Integer
        Dim i As Integer
        Dim j As Integer
        Dim liste As String
        ' Index 0 is unused. TippKG(1..15) holds the reference row, and TippAnzahl(k) counts kept
        ' rows that match it in exactly k positions.
        Dim TippKG(15) As Byte
        Dim TippAnzahl(15) As Integer

        Cursor.Current = Cursors.WaitCursor
        ListBox2.Items.Clear()

        i = 1

        ' Each of the first 15 characters becomes one byte by implicit conversion. If the text is
        ' shorter or a character is not a number, parsing stops silently and the remaining TippKG
        ' entries stay 0.
        Try
            TippKG(1) = TextBox216.Text.Substring(0, 1)
            TippKG(2) = TextBox216.Text.Substring(1, 1)
            TippKG(3) = TextBox216.Text.Substring(2, 1)
            TippKG(4) = TextBox216.Text.Substring(3, 1)
            TippKG(5) = TextBox216.Text.Substring(4, 1)
            TippKG(6) = TextBox216.Text.Substring(5, 1)
            TippKG(7) = TextBox216.Text.Substring(6, 1)
            TippKG(8) = TextBox216.Text.Substring(7, 1)
            TippKG(9) = TextBox216.Text.Substring(8, 1)
            TippKG(10) = TextBox216.Text.Substring(9, 1)
            TippKG(11) = TextBox216.Text.Substring(10, 1)
            TippKG(12) = TextBox216.Text.Substring(11, 1)
            TippKG(13) = TextBox216.Text.Substring(12, 1)
            TippKG(14) = TextBox216.Text.Substring(13, 1)
            TippKG(15) = TextBox216.Text.Substring(14, 1)
        Catch ex As Exception

        End Try

        ' Tippreihen2 always starts with row 1 of Tippreihen, and i stays 1 until a later row
        ' passes the filter.
        Tippreihen2(i, 1) = Tippreihen(1, 1)
        Tippreihen2(i, 2) = Tippreihen(1, 2)
        Tippreihen2(i, 3) = Tippreihen(1, 3)
        Tippreihen2(i, 4) = Tippreihen(1, 4)
        Tippreihen2(i, 5) = Tippreihen(1, 5)
        Tippreihen2(i, 6) = Tippreihen(1, 6)
        Tippreihen2(i, 7) = Tippreihen(1, 7)
        Tippreihen2(i, 8) = Tippreihen(1, 8)
        Tippreihen2(i, 9) = Tippreihen(1, 9)
        Tippreihen2(i, 10) = Tippreihen(1, 10)
        Tippreihen2(i, 11) = Tippreihen(1, 11)
        Tippreihen2(i, 12) = Tippreihen(1, 12)
        Tippreihen2(i, 13) = Tippreihen(1, 13)
        Tippreihen2(i, 14) = Tippreihen(1, 14)
        Tippreihen2(i, 15) = Tippreihen(1, 15)

        zz = 0
        For z = 1 To SystemZahl
            If Tippreihen2(i, z) = TippKG(z) Then zz += 1
        Next z

        ' Only rows matching the reference in more than 7 positions are counted.
        If zz > 7 Then TippAnzahl(zz) += 1

        liste = ""
        For z = 1 To SystemZahl
            liste = liste & Tippreihen2(i, z).ToString & " "
        Next z
        ListBox2.Items.Add(liste)


        For p = 2 To AnzahlReihen
            j = 0
            For z = 1 To SystemZahl
                ' The checkbox is read for every position, so changing it mid-run is not possible.
                ' Both branches only decide which row row p is compared with.
                If CheckBox1.Checked Then
                    If Tippreihen(p, z) = Tippreihen2(i, z) Then j += 1
                End If

                If Not CheckBox1.Checked Then
                    If Tippreihen(p, z) = Tippreihen(p - 1, z) Then j += 1
                End If
            Next z

            ' For example, with TF1 = 10 and TF0 = 12, a row sharing 11 positions is kept and one
            ' sharing 13 is dropped.
            If j >= CInt(TF1.Value) And j <= CInt(TF0.Value) Then
                ' i counts kept rows, so after the loop it is the new row count stored in
                ' AnzahlReihen2.
                i += 1
                For z = 1 To SystemZahl
                    Tippreihen2(i, z) = Tippreihen(p, z)
                Next z

                liste = ""
                For z = 1 To SystemZahl
                    liste = liste & Tippreihen2(i, z).ToString & " "
                Next z
                ' Kept rows after the first also show their repeat count j after a colon.
                liste = liste & ":  " & j.ToString
                ListBox2.Items.Add(liste)

                zz = 0
                For z = 1 To SystemZahl
                    If Tippreihen2(i, z) = TippKG(z) Then zz += 1
                Next z

                If zz > 7 Then TippAnzahl(zz) += 1

            End If
        Next p

        ' Only the counts for 15 down to 10 matches are displayed.
        TextBox3.Text = TippAnzahl(15).ToString
        TextBox2.Text = TippAnzahl(14).ToString
        TextBox16.Text = TippAnzahl(13).ToString
        TextBox17.Text = TippAnzahl(12).ToString
        TextBox18.Text = TippAnzahl(11).ToString
        TextBox19.Text = TippAnzahl(10).ToString

        'abspeichern
        AnzahlReihen2 = i
        TBAnzahlReihen2.Text = "Anzahl Reihen : " & AnzahlReihen2.ToString

        Cursor.Current = Cursors.Default

        'Registriert?
        If registriert_CB(5) = False Then
            MessageBox.Show("Diese Funktion ist in dieser Version, nur zu Testzwecken. Wenn Ihnen diese Funktion gefällt können Sie diese gerne dazubuchen.", "Information", MessageBoxButtons.OK)
            TextBox353.Visible = True

            ' AnzahlReihen2 is reset after the label was already set, so the shown count stays.
            ' Button2_Click then writes a header with zero rows and no row data.
            AnzahlReihen2 = 0
        Else
            If registriert = False Then
                MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
                TextBox353.Visible = True
                AnzahlReihen2 = 0
            Else
            End If

        End If
    End Sub

    ''' <summary>
    ''' Restores TF1, TF0 and TextBox216 in the order Einstellungen_abspeichern_Click wrote them. If
    ''' the file is missing, FileMode.Open throws, and the empty Catch keeps the form's defaults.
    ''' </summary>
    Private Sub K_Spezial3_Anzahl_Wdh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim isoStore As IsolatedStorageFile
            Dim isoStream As IsolatedStorageFileStream
            Dim reader As System.IO.BinaryReader
            Dim files() As String
            Dim file As String

            ' Stellt den Bereich in Folder- und Assembly-Form bereit.
            isoStore = IsolatedStorageFile.GetStore(IsolatedStorageScope.User Or IsolatedStorageScope.Assembly, Nothing, Nothing)

            ' Ruft die Datei ab, in der die notwendigen Daten gespeichert sind.
            files = isoStore.GetFileNames("Tippfolgen.dat")

            ' Der optimale Folderspeicher
            isoStream = New IsolatedStorageFileStream("Tippfolgen.dat", FileMode.Open, isoStore)
            reader = New System.IO.BinaryReader(isoStream)
            ' The loop only checks that GetFileNames found the exact name. The stream already
            ' points at that file, so the values are read once.
            For Each file In files
                If file = "Tippfolgen.dat" Then
                    TF1.Value = reader.ReadByte
                    TF0.Value = reader.ReadByte
                    TextBox216.Text = reader.ReadString
                End If
            Next file

            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
