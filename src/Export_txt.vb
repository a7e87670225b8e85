''' <summary>
''' Shows the generated tip rows from the shared array Tippreihen2 (row, column) in a list, and
''' exports them to a text file in one of three layouts: comma-separated, semicolon-separated or
''' with no separator. The Load handler and Button3 fill ListBox1 in the same way. The three export
''' buttons share the same sequence: three gate checks, a save dialog that opens in GetPath(), then
''' one line per row. The list shows SystemZahl columns and stops at Boxgrenze, while an export
''' writes all AnzahlReihen2 rows and takes each row's length from column 0.
''' </summary>
Public Class Export_txt
    ''' <summary>
    ''' Rebuilds the list exactly as the Load handler does, so it shows whatever the shared arrays
    ''' hold at the moment of the click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim s As String
        Dim l As Integer
        Dim zeile As Integer

        ListBox1.Items.Clear()

        ' Rows are numbered from 1 and the list stops at Boxgrenze: with AnzahlReihen2 = 50 and
        ' Boxgrenze = 20, rows 1 to 20 are listed, but the count box still shows 50.
        For l = 1 To AnzahlReihen2

            If Boxgrenze < l Then Exit For ' geht die generierte Reihe oder Voll Reihe weiter?

            s = ""
            ' Every row is read up to column SystemZahl, whatever its own count in column 0 says.
            ' Each number is followed by a space, so every list entry ends with a trailing space.
            For zeile = 1 To SystemZahl  ' gerade erzeugten Tipp 
                s = s + Tippreihen2(l, zeile).ToString + " "
            Next zeile
            ListBox1.Items.Add("Nr.: " & l.ToString & " - " & s)  ' Tippstring 
        Next l
        TBAnzahlReihen.Text = AnzahlReihen2.ToString

    End Sub

    ''' <summary>
    ''' Fills the list when the form opens, with the same steps as Button3.
    ''' </summary>
    Private Sub Export_txt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim s As String
        Dim l As Integer
        Dim zeile As Integer

        ListBox1.Items.Clear()

        For l = 1 To AnzahlReihen2

            If Boxgrenze < l Then Exit For ' geht die generierte Reihe oder Voll Reihe weiter?

            s = ""
            For zeile = 1 To SystemZahl  ' gerade erzeugten Tipp 
                s = s + Tippreihen2(l, zeile).ToString + " "
            Next zeile
            ListBox1.Items.Add("Nr.: " & l.ToString & " - " & s)  ' Tippstring 
        Next l
        TBAnzahlReihen.Text = AnzahlReihen2.ToString

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim iloop As Integer
        Dim tipp As String
        ' The three checks run in this order, and each one shows its message and leaves before the
        ' dialog opens. The export goes ahead only if registriert_CB(3) is true,
        ' Garantiesystemcheck is false and registriert is true.
        If Not registriert_CB(3) Then MessageBox.Show("Sie sind dazu nicht autorisiert! Diese Funktion ist kostenpflichtig.", "Information", MessageBoxButtons.OK) : Exit Sub
        If Garantiesystemcheck Then MessageBox.Show("Es ist nicht möglich Garantiesystme zu exportieren! Starten Sie evtl. die Software neu.", "Information", MessageBoxButtons.OK) : Exit Sub
        If registriert = False Then MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK) : Exit Sub

        ' Each export starts the dialog in GetPath(), whatever folder was used last time.
        SaveFileDialog1.InitialDirectory = GetPath()
        SaveFileDialog1.RestoreDirectory = False

        SaveFileDialog1.Filter = "Mivovel_Export(*.txt)|*.txt|Alle Dateien (*.*)|*.*"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then


            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Dim objFileStream As IO.FileStream
            ' FileMode.Create replaces an existing file of the chosen name, so its old content is
            ' lost.
            objFileStream = New IO.FileStream(SaveFileDialog1.FileName, IO.FileMode.Create, IO.FileAccess.ReadWrite)
            Dim sw As New IO.StreamWriter(objFileStream)


            For iloop = 1 To AnzahlReihen2
                ' Column 0 holds the row's count of numbers and column 1 its first number. When
                ' the count is 1 or less, the inner loop does not run and the line holds only the
                ' first number. Example: count 3 with 4, 17, 23 gives "4,17,23".
                tipp = Tippreihen2(iloop, 1)
                For i2 = 2 To Tippreihen2(iloop, 0)
                    tipp = tipp & "," & Tippreihen2(iloop, i2)
                Next
                ' Only the rows before the last get CR LF, so the file has no line break at its
                ' end. Three rows produce two line breaks.
                If iloop = AnzahlReihen2 Then
                    sw.Write(tipp)
                Else
                    sw.Write(tipp & Chr(13) & Chr(10))
                End If
            Next iloop
            ' Closing sw flushes its buffered text into the file stream; closing the stream first
            ' would lose that text.
            sw.Close()
            objFileStream.Close()

        End If
        ' Also runs when the dialog is cancelled, so the cursor is always reset when this handler
        ' ends normally.
        Cursor.Current = Cursors.Default

    End Sub

    
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim iloop As Integer
        Dim tipp As String
        If Not registriert_CB(3) Then MessageBox.Show("Sie sind dazu nicht autorisiert! Diese Funktion ist kostenpflichtig.", "Information", MessageBoxButtons.OK) : Exit Sub
        If Garantiesystemcheck Then MessageBox.Show("Es ist nicht möglich Garantiesystme zu exportieren! Starten Sie evtl. die Software neu.", "Information", MessageBoxButtons.OK) : Exit Sub
        If registriert = False Then MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK) : Exit Sub

        SaveFileDialog1.InitialDirectory = GetPath()
        SaveFileDialog1.RestoreDirectory = False

        ' Same steps as the comma export, but numbers are joined with semicolons, for example
        ' "4;17;23", and the dialog offers .csv.
        SaveFileDialog1.Filter = "Mivovel_Export(*.csv)|*.csv|Alle Dateien (*.*)|*.*"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Dim objFileStream As IO.FileStream
            objFileStream = New IO.FileStream(SaveFileDialog1.FileName, IO.FileMode.Create, IO.FileAccess.ReadWrite)
            Dim sw As New IO.StreamWriter(objFileStream)

            For iloop = 1 To AnzahlReihen2
                tipp = Tippreihen2(iloop, 1)

                For i2 = 2 To Tippreihen2(iloop, 0)
                    tipp = tipp & ";" & Tippreihen2(iloop, i2)
                Next
                If iloop = AnzahlReihen2 Then
                    sw.Write(tipp)
                Else
                    sw.Write(tipp & Chr(13) & Chr(10))
                End If
            Next iloop
            sw.Close()
            objFileStream.Close()


        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Same steps as the comma export, but the numbers of a row are written with no separator
    ''' between them.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim iloop As Integer
        Dim tipp As String
        If Not registriert_CB(3) Then MessageBox.Show("Sie sind dazu nicht autorisiert! Diese Funktion ist kostenpflichtig.", "Information", MessageBoxButtons.OK) : Exit Sub
        If Garantiesystemcheck Then MessageBox.Show("Es ist nicht möglich Garantiesystme zu exportieren! Starten Sie evtl. die Software neu.", "Information", MessageBoxButtons.OK) : Exit Sub
        If registriert = False Then MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK) : Exit Sub

        SaveFileDialog1.InitialDirectory = GetPath()
        SaveFileDialog1.RestoreDirectory = False

        SaveFileDialog1.Filter = "Mivovel_Export(*.txt)|*.txt|Alle Dateien (*.*)|*.*"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then


            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Dim objFileStream As IO.FileStream
            objFileStream = New IO.FileStream(SaveFileDialog1.FileName, IO.FileMode.Create, IO.FileAccess.ReadWrite)
            Dim sw As New IO.StreamWriter(objFileStream)

            For iloop = 1 To AnzahlReihen2
                tipp = Tippreihen2(iloop, 1)
                For i2 = 2 To Tippreihen2(iloop, 0)
                    ' Numbers run straight together, so 4, 17, 23 becomes "41723".
                    tipp = tipp & Tippreihen2(iloop, i2)
                Next
                If iloop = AnzahlReihen2 Then
                    sw.Write(tipp)
                Else
                    sw.Write(tipp & Chr(13) & Chr(10))
                End If
            Next iloop
            sw.Close()
            objFileStream.Close()

        End If
        ' Resets the cursor after the export, or after a cancelled dialog.
        Cursor.Current = Cursors.Default


    End Sub
End Class
