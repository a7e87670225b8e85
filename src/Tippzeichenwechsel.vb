''' <summary>
''' Filters tip rows by how often the tip sign changes between the game positions the user ticks.
''' Load hides the controls for positions beyond SystemZahl and lists the rows of Tippreihen. The
''' button click packs each row's ticked values, counts changes between neighbouring values, and
''' copies rows whose count lies within the two NumericUpDown bounds into Tippreihen2, setting
''' AnzahlReihen2. Both list boxes show only a prefix limited by Boxgrenze, while the text boxes
''' report the full counts. aktualisiere rebuilds the source list the same way Load does.
''' </summary>
Public Class Tippzeichenwechsel

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim r, anz, rz2, RZ3 As Integer
        ' zusammen holds, for the current row, the values of the ticked positions packed into
        ' slots 1 to anz in position order; slot 0 is never used.
        Dim zusammen(15) As Integer
        Dim zeile As String
        Dim spiel, zaehler As Integer
        Dim Spiel2(15) As Integer
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ListBox2.Items.Clear()

        rz2 = 0

        ' anz counts only ticked boxes within SystemZahl; for example, SystemZahl 11 with boxes 2,
        ' 5 and 13 ticked gives anz = 2.
        anz = 0
        If SystemZahl > 0 And CheckBox1.Checked = True Then anz = anz + 1
        If SystemZahl > 1 And CheckBox2.Checked = True Then anz = anz + 1
        If SystemZahl > 2 And CheckBox3.Checked = True Then anz = anz + 1
        If SystemZahl > 3 And CheckBox4.Checked = True Then anz = anz + 1
        If SystemZahl > 4 And CheckBox5.Checked = True Then anz = anz + 1
        If SystemZahl > 5 And CheckBox6.Checked = True Then anz = anz + 1
        If SystemZahl > 6 And CheckBox7.Checked = True Then anz = anz + 1
        If SystemZahl > 7 And CheckBox8.Checked = True Then anz = anz + 1
        If SystemZahl > 8 And CheckBox9.Checked = True Then anz = anz + 1
        If SystemZahl > 9 And CheckBox10.Checked = True Then anz = anz + 1
        If SystemZahl > 10 And CheckBox11.Checked = True Then anz = anz + 1
        If SystemZahl > 11 And CheckBox12.Checked = True Then anz = anz + 1
        If SystemZahl > 12 And CheckBox13.Checked = True Then anz = anz + 1
        If SystemZahl > 13 And CheckBox14.Checked = True Then anz = anz + 1
        If SystemZahl > 14 And CheckBox15.Checked = True Then anz = anz + 1
        For r = 1 To AnzahlReihen
            ' zaehler restarts at zero for each row so zusammen is refilled from slot 1; slots
            ' above anz keep values from earlier rows but are never read.
            zaehler = 0

            ' The anz > zaehler guard stops packing once anz values are collected. Boxes are
            ' tested in ascending order and anz excludes boxes beyond SystemZahl, so a ticked box
            ' past SystemZahl is reached only when zaehler already equals anz. In the example
            ' above, box 13's column is skipped.
            If anz > zaehler And CheckBox1.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 1)
            End If

            If anz > zaehler And CheckBox2.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 2)
            End If

            If anz > zaehler And CheckBox3.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 3)
            End If
            If anz > zaehler And CheckBox4.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 4)
            End If

            If anz > zaehler And CheckBox5.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 5)
            End If

            If anz > zaehler And CheckBox6.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 6)
            End If

            If anz > zaehler And CheckBox7.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 7)
            End If

            If anz > zaehler And CheckBox8.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 8)
            End If


            If anz > zaehler And CheckBox9.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 9)
            End If


            If anz > zaehler And CheckBox10.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 10)
            End If


            If anz > zaehler And CheckBox11.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 11)
            End If

            If anz > zaehler And CheckBox12.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 12)
            End If

            If anz > zaehler And CheckBox13.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 13)
            End If

            If anz > zaehler And CheckBox14.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 14)
            End If

            If anz > zaehler And CheckBox15.Checked = True Then
                zaehler = zaehler + 1
                zusammen(zaehler) = Tippreihen(r, 15)
            End If

            ' RZ3 is the number of sign changes between neighbouring packed values of this row.
            RZ3 = 0
            ' With anz of 0 or 1 this loop runs zero times, so RZ3 stays 0.
            For spiel = 1 To (anz - 1)
                ' Together the six tests count each neighbouring pair whose two values are
                ' different members of 0, 1 and 2. Equal pairs, or pairs containing any other
                ' value, add nothing. Example: packed values 1, 1, 0, 2 give the pairs (1,1),
                ' (1,0) and (0,2), so RZ3 = 2.
                If zusammen(spiel) = 1 And zusammen(spiel + 1) = 0 Then RZ3 = RZ3 + 1
                If zusammen(spiel) = 1 And zusammen(spiel + 1) = 2 Then RZ3 = RZ3 + 1
                If zusammen(spiel) = 0 And zusammen(spiel + 1) = 1 Then RZ3 = RZ3 + 1
                If zusammen(spiel) = 0 And zusammen(spiel + 1) = 2 Then RZ3 = RZ3 + 1
                If zusammen(spiel) = 2 And zusammen(spiel + 1) = 1 Then RZ3 = RZ3 + 1
                If zusammen(spiel) = 2 And zusammen(spiel + 1) = 0 Then RZ3 = RZ3 + 1

            Next spiel

            ' Both bounds are inclusive; if NumericUpDown1 is above NumericUpDown2, no row passes.
            If RZ3 >= NumericUpDown1.Value And RZ3 <= NumericUpDown2.Value Then

                ' rz2 is the 1-based index of the next row in Tippreihen2. All 15 columns are
                ' copied regardless of SystemZahl or the ticks, so the kept row matches its
                ' source.
                rz2 = rz2 + 1
                Tippreihen2(rz2, 1) = Tippreihen(r, 1)
                Tippreihen2(rz2, 2) = Tippreihen(r, 2)
                Tippreihen2(rz2, 3) = Tippreihen(r, 3)
                Tippreihen2(rz2, 4) = Tippreihen(r, 4)
                Tippreihen2(rz2, 5) = Tippreihen(r, 5)
                Tippreihen2(rz2, 6) = Tippreihen(r, 6)
                Tippreihen2(rz2, 7) = Tippreihen(r, 7)
                Tippreihen2(rz2, 8) = Tippreihen(r, 8)
                Tippreihen2(rz2, 9) = Tippreihen(r, 9)
                Tippreihen2(rz2, 10) = Tippreihen(r, 10)
                Tippreihen2(rz2, 11) = Tippreihen(r, 11)
                Tippreihen2(rz2, 12) = Tippreihen(r, 12)
                Tippreihen2(rz2, 13) = Tippreihen(r, 13)
                Tippreihen2(rz2, 14) = Tippreihen(r, 14)
                Tippreihen2(rz2, 15) = Tippreihen(r, 15)

                ' Only matches with rz2 below Boxgrenze are listed, but every match is still
                ' stored. Each line shows SystemZahl values, each followed by a space.
                If rz2 < Boxgrenze Then
                    zeile = ""
                    For spiel = 1 To SystemZahl
                        zeile = zeile & Tippreihen2(rz2, spiel).ToString & " "
                    Next spiel
                    ListBox2.Items.Add(zeile)
                End If
            End If
        Next r
        ' Tippreihen2 is not cleared, so rows beyond AnzahlReihen2 may still hold results from an
        ' earlier click.
        AnzahlReihen2 = rz2
        TBAnzahlReihen2.Text = "Anzahl Reihen : " & AnzahlReihen2.ToString
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Hides the text box and check box of each position from 4 to 15 that lies beyond SystemZahl.
    ''' Positions 1 to 3 are always left visible, and nothing is made visible again, so controls
    ''' hidden once stay hidden.
    ''' </summary>
    Sub Formularoptik()
        If SystemZahl < 4 Then TextBox4.Visible = False
        If SystemZahl < 5 Then TextBox5.Visible = False
        If SystemZahl < 6 Then TextBox6.Visible = False
        If SystemZahl < 7 Then TextBox7.Visible = False
        If SystemZahl < 8 Then TextBox8.Visible = False
        If SystemZahl < 9 Then TextBox9.Visible = False
        If SystemZahl < 10 Then TextBox10.Visible = False
        If SystemZahl < 11 Then TextBox11.Visible = False
        If SystemZahl < 12 Then TextBox12.Visible = False
        If SystemZahl < 13 Then TextBox13.Visible = False
        If SystemZahl < 14 Then TextBox14.Visible = False
        If SystemZahl < 15 Then TextBox15.Visible = False

        If SystemZahl < 4 Then CheckBox4.Visible = False
        If SystemZahl < 5 Then CheckBox5.Visible = False
        If SystemZahl < 6 Then CheckBox6.Visible = False
        If SystemZahl < 7 Then CheckBox7.Visible = False
        If SystemZahl < 8 Then CheckBox8.Visible = False
        If SystemZahl < 9 Then CheckBox9.Visible = False
        If SystemZahl < 10 Then CheckBox10.Visible = False
        If SystemZahl < 11 Then CheckBox11.Visible = False
        If SystemZahl < 12 Then CheckBox12.Visible = False
        If SystemZahl < 13 Then CheckBox13.Visible = False
        If SystemZahl < 14 Then CheckBox14.Visible = False
        If SystemZahl < 15 Then CheckBox15.Visible = False
    End Sub

    Private Sub Tippzeichenwechsel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim r, spiel As Integer
        ' Runs before listing, so the position controls already match SystemZahl when the rows
        ' appear.
        Call Formularoptik()

        ListBox1.Items.Clear()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim zeile As String
        For r = 1 To AnzahlReihen
            ' At most Boxgrenze rows are listed, each prefixed with its row number, while
            ' TBAnzahlReihen still reports all AnzahlReihen.
            If r > Boxgrenze Then Exit For
            zeile = ""
            For spiel = 1 To SystemZahl
                zeile = zeile & Tippreihen(r, spiel).ToString & " "
            Next spiel
            ListBox1.Items.Add("Nr.: " & r.ToString & " - " & zeile)
        Next r
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Rebuilds ListBox1 exactly as Load does, from the current contents of Tippreihen, without
    ''' calling Formularoptik again.
    ''' </summary>
    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        Dim r, zaehler As Integer
        ListBox1.Items.Clear()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim zeile As String
        For r = 1 To AnzahlReihen
            If r > Boxgrenze Then Exit For
            zeile = ""
            For zaehler = 1 To SystemZahl
                zeile = zeile & Tippreihen(r, zaehler).ToString & " "
            Next zaehler
            ListBox1.Items.Add("Nr.: " & r.ToString & " - " & zeile)
        Next r
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

End Class
