''' <summary>
''' Filters the shared tip rows in Tippreihen by the run-length limits set in the numeric fields,
''' and lists the rows that pass. The rows are read from module-level state (Tippreihen,
''' AnzahlReihen, SystemZahl). The form's load handler and the aktualisieren button list the input
''' rows in ListBox1, capped at Boxgrenze entries. Button1 applies the filter, copies each passing
''' row into Tippreihen2, lists it in ListBox2, and stores the number of passing rows in
''' AnzahlReihen2.
''' </summary>
Public Class Tippfolge

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The wait cursor stays up until the last line of the handler resets it.
        Cursor.Current = Cursors.WaitCursor

        ' Clearing first means a repeated click shows only the rows that pass the current
        ' settings.
        ListBox2.Items.Clear()
        Dim i, j, k, m As Integer
        Dim counterges As Integer = 0
        Dim laengeges As String

        For i = 1 To AnzahlReihen
            ' k is the rejection flag for this row: any check that fails sets it to 1, and no
            ' check sets it back to 0.
            k = 0
            m = 0
            For j = 1 To SystemZahl - 1
                ' m counts equal neighbour pairs, so a run of length L ends with m = L - 1 and is
                ' checked when the run breaks or the row ends. With the default bis of 10, ten 1s
                ' in a row pass and eleven are rejected.
                If Tippreihen(i, j) = 1 And Tippreihen(i, j + 1) = 1 Then
                    m = m + 1
                Else
                    If Tippreihen(i, j) = 1 And m >= Me.NumericUpDown2.Value Then
                        k = 1
                    End If
                    m = 0
                End If
            Next
            ' A run that reaches the last position never enters the Else branch, so it is checked
            ' here. For example, with 13 columns all equal to 1 and bis 10, m ends at 12, which is
            ' 10 or more, so the row is rejected.
            If Tippreihen(i, SystemZahl) = 1 And m >= Me.NumericUpDown2.Value Then
                k = 1
            End If

            ' m is reset because the loop above can leave it nonzero after a run that reaches the
            ' end of the row.
            m = 0
            For j = 1 To SystemZahl - 1
                If Tippreihen(i, j) = 0 And Tippreihen(i, j + 1) = 0 Then
                    m = m + 1
                Else
                    ' Only a run of 0s that ends here is checked, so a bis of 0 rejects any 0.
                    If Tippreihen(i, j) = 0 And m >= Me.NumericUpDown4.Value Then
                        k = 1
                    End If
                    m = 0
                End If
            Next
            If Tippreihen(i, SystemZahl) = 0 And m >= Me.NumericUpDown4.Value Then
                k = 1
            End If

            ' The same maximum-run check for the value 2, with its limit taken from
            ' NumericUpDown6.
            m = 0
            For j = 1 To SystemZahl - 1
                If Tippreihen(i, j) = 2 And Tippreihen(i, j + 1) = 2 Then
                    m = m + 1
                Else
                    If Tippreihen(i, j) = 2 And m >= Me.NumericUpDown6.Value Then
                        k = 1
                    End If
                    m = 0
                End If
            Next
            If Tippreihen(i, SystemZahl) = 2 And m >= Me.NumericUpDown6.Value Then
                k = 1
            End If


            ' Any von above 0 rejects a run of length one, at the first or last position or between
            ' two other results.
            If Tippreihen(i, 1) = 1 And Tippreihen(i, 2) <> 1 And Me.NumericUpDown1.Value > 0 Then
                k = 1
            End If
            ' Inner positions have a neighbour on both sides. The first and last positions have
            ' only one neighbour, so they are tested separately above and below.
            For j = 2 To SystemZahl - 1
                If Tippreihen(i, j - 1) <> 1 And Tippreihen(i, j) = 1 And Tippreihen(i, j + 1) <> 1 And Me.NumericUpDown1.Value > 0 Then
                    k = 1
                End If
            Next
            If Tippreihen(i, SystemZahl) = 1 And Tippreihen(i, SystemZahl - 1) <> 1 And Me.NumericUpDown1.Value > 0 Then
                k = 1
            End If

            ' The same single-run test for 0s, controlled by NumericUpDown3.
            If Tippreihen(i, 1) = 0 And Tippreihen(i, 2) <> 0 And Me.NumericUpDown3.Value > 0 Then
                k = 1
            End If
            For j = 2 To SystemZahl - 1
                If Tippreihen(i, j - 1) <> 0 And Tippreihen(i, j) = 0 And Tippreihen(i, j + 1) <> 0 And Me.NumericUpDown3.Value > 0 Then
                    k = 1
                End If
            Next
            If Tippreihen(i, SystemZahl) = 0 And Tippreihen(i, SystemZahl - 1) <> 0 And Me.NumericUpDown3.Value > 0 Then
                k = 1
            End If

            ' The same single-run test for 2s, controlled by NumericUpDown5.
            If Tippreihen(i, 1) = 2 And Tippreihen(i, 2) <> 2 And Me.NumericUpDown5.Value > 0 Then
                k = 1
            End If
            For j = 2 To SystemZahl - 1
                If Tippreihen(i, j - 1) <> 2 And Tippreihen(i, j) = 2 And Tippreihen(i, j + 1) <> 2 And Me.NumericUpDown5.Value > 0 Then
                    k = 1
                End If
            Next
            If Tippreihen(i, SystemZahl) = 2 And Tippreihen(i, SystemZahl - 1) <> 2 And Me.NumericUpDown5.Value > 0 Then
                k = 1
            End If


            ' Only a von of exactly 2 also rejects runs of length two, at the row's ends too.
            If Tippreihen(i, 1) = 1 And Tippreihen(i, 2) = 1 And Tippreihen(i, 3) <> 1 And Me.NumericUpDown1.Value = 2 Then
                k = 1
            End If
            ' At step j, the pair being tested sits at j-1 and j, with its outer neighbours at j-2
            ' and j+1. Pairs at positions 1–2 and at the last two positions are tested by the
            ' statements just above and below.
            For j = 3 To SystemZahl - 1
                If Tippreihen(i, j - 2) <> 1 And Tippreihen(i, j - 1) = 1 And Tippreihen(i, j) = 1 And Tippreihen(i, j + 1) <> 1 And Me.NumericUpDown1.Value = 2 Then
                    k = 1
                End If
            Next
            If Tippreihen(i, SystemZahl) = 1 And Tippreihen(i, SystemZahl - 1) = 1 And Tippreihen(i, SystemZahl - 2) <> 1 And Me.NumericUpDown1.Value = 2 Then
                k = 1
            End If

            ' The same length-two test for 0s, active only when NumericUpDown3 is exactly 2.
            If Tippreihen(i, 1) = 0 And Tippreihen(i, 2) = 0 And Tippreihen(i, 3) <> 0 And Me.NumericUpDown3.Value = 2 Then
                k = 1
            End If
            For j = 3 To SystemZahl - 1
                If Tippreihen(i, j - 2) <> 0 And Tippreihen(i, j - 1) = 0 And Tippreihen(i, j) = 0 And Tippreihen(i, j + 1) <> 0 And Me.NumericUpDown3.Value = 2 Then
                    k = 1
                End If
            Next
            If Tippreihen(i, SystemZahl) = 0 And Tippreihen(i, SystemZahl - 1) = 0 And Tippreihen(i, SystemZahl - 2) <> 0 And Me.NumericUpDown3.Value = 2 Then
                k = 1
            End If

            ' The same length-two test for 2s, active only when NumericUpDown5 is exactly 2.
            If Tippreihen(i, 1) = 2 And Tippreihen(i, 2) = 2 And Tippreihen(i, 3) <> 2 And Me.NumericUpDown5.Value = 2 Then
                k = 1
            End If
            For j = 3 To SystemZahl - 1
                If Tippreihen(i, j - 2) <> 2 And Tippreihen(i, j - 1) = 2 And Tippreihen(i, j) = 2 And Tippreihen(i, j + 1) <> 2 And Me.NumericUpDown5.Value = 2 Then
                    k = 1
                End If
            Next
            If Tippreihen(i, SystemZahl) = 2 And Tippreihen(i, SystemZahl - 1) = 2 And Tippreihen(i, SystemZahl - 2) <> 2 And Me.NumericUpDown5.Value = 2 Then
                k = 1
            End If

            ' k still 0 means the row passed every check. counterges is pre-incremented, so kept
            ' rows fill Tippreihen2 from row 1 upward, without gaps.
            If k = 0 Then
                counterges = counterges + 1
                ' The copy always covers columns 1 to 15. The list text built below reads columns
                ' 1 to SystemZahl.
                Tippreihen2(counterges, 1) = Tippreihen(i, 1)
                Tippreihen2(counterges, 2) = Tippreihen(i, 2)
                Tippreihen2(counterges, 3) = Tippreihen(i, 3)
                Tippreihen2(counterges, 4) = Tippreihen(i, 4)
                Tippreihen2(counterges, 5) = Tippreihen(i, 5)
                Tippreihen2(counterges, 6) = Tippreihen(i, 6)
                Tippreihen2(counterges, 7) = Tippreihen(i, 7)
                Tippreihen2(counterges, 8) = Tippreihen(i, 8)
                Tippreihen2(counterges, 9) = Tippreihen(i, 9)
                Tippreihen2(counterges, 10) = Tippreihen(i, 10)
                Tippreihen2(counterges, 11) = Tippreihen(i, 11)
                Tippreihen2(counterges, 12) = Tippreihen(i, 12)
                Tippreihen2(counterges, 13) = Tippreihen(i, 13)
                Tippreihen2(counterges, 14) = Tippreihen(i, 14)
                Tippreihen2(counterges, 15) = Tippreihen(i, 15)
                ' Each value is followed by one space, so the text ends with a trailing space.
                laengeges = ""
                For j = 1 To SystemZahl
                    laengeges = laengeges & Tippreihen2(counterges, j).ToString & " "
                Next j
                Me.ListBox2.Items.Add(laengeges)

            End If

        Next i
        ' AnzahlReihen2 records how many leading rows of Tippreihen2 come from this pass. Rows
        ' past it are not cleared and may still hold values from an earlier pass.
        AnzahlReihen2 = counterges
        ' Unlike ListBox1, ListBox2 has no Boxgrenze cap, so it lists every passing row.
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString



        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds ListBox1 from the current contents of Tippreihen, the same way the form's load
    ''' handler does. This picks up rows changed since the form opened.
    ''' </summary>
    Private Sub aktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisieren.Click
        Dim i, j As Integer
        Dim laengeges As String
        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor

        For i = 1 To AnzahlReihen
            ' The list stops after Boxgrenze rows, while the label still shows the full
            ' AnzahlReihen. For example, with 5000 rows and Boxgrenze 1000, 1000 rows are listed
            ' and the label says 5000.
            If i > Boxgrenze Then
                Exit For
            End If
            laengeges = ""
            For j = 1 To SystemZahl
                laengeges = laengeges & Tippreihen(i, j).ToString & " "
            Next j
            ' The prefix carries the row index i, so a listed entry maps back to the row
            ' Tippreihen(i, ...).
            Me.ListBox1.Items.Add("Nr.: " & i.ToString & " - " & laengeges)
        Next i
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills ListBox1 when the form opens, using the same loop and cap as aktualisieren_Click.
    ''' ListBox2 stays empty until Button1 is clicked.
    ''' </summary>
    Private Sub Tippfolge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, j As Integer
        Dim laengeges As String
        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor

        For i = 1 To AnzahlReihen
            ' Rows past Boxgrenze are skipped here, just as in aktualisieren_Click.
            If i > Boxgrenze Then
                Exit For
            End If
            laengeges = ""
            For j = 1 To SystemZahl
                laengeges = laengeges & Tippreihen(i, j).ToString & " "
            Next j
            Me.ListBox1.Items.Add("Nr.: " & i.ToString & " - " & laengeges)
        Next i
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString

        Cursor.Current = Cursors.Default


    End Sub

End Class
