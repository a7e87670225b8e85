' Filters the shared rows in Tippreihen, each 13 positions long, down to a subset in which no kept
' row is too similar to earlier kept rows. It then scores that subset against a winning row typed
' into TextBox1. Similarity is the number of positions in which two rows hold the same value.
' Button1 applies one of four fixed limits chosen by radio button, while Button2 takes both limits
' from the two NumericUpDown controls. Both handlers fill N12Tippreihen and Tippreihen2, set z12
' and AnzahlReihen2, list the kept rows in ListBox2 and show how many of them hit 13, 12, 11 and
' 10 positions of the winning row. Loading the form lists the input rows and restores the winning
' row that Button3 last saved to isolated storage, so load and save must agree on file name, store
' scope and string format.
Imports System.IO
Imports System.IO.IsolatedStorage

Public Class Schneidefrei
    ''' <summary>
    ''' z12 counts the rows kept so far in N12Tippreihen and is also the index of the last filled
    ''' row. Each filter handler resets it before filling, and its final value becomes
    ''' AnzahlReihen2.
    ''' </summary>
    Dim z12, z11, z10, z9 As Integer

    ''' <summary>
    ''' Each of the first 13 characters of the winning row must be a single digit. Text shorter than
    ''' 13 characters or with a non-digit among them is reported, and the calculation does not run.
    ''' </summary>
    Private Function GewinnreiheGueltig() As Boolean
        ' Only the start of the text is anchored, so text with 13 leading digits and further
        ' characters after them also passes. [0-9] admits only ASCII digits, so every
        ' single-character CInt in the click handlers receives a plain 0 to 9.
        If System.Text.RegularExpressions.Regex.IsMatch(Me.TextBox1.Text, "^[0-9]{13}") Then Return True
        MessageBox.Show("Die Gewinnreihe muss aus 13 Ziffern bestehen.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    ''' <summary>
    ''' Rows are examined in their order in Tippreihen, and each candidate is compared only with
    ''' rows already kept. The outcome is therefore first come, first kept: reordering the input can
    ''' change which rows survive. The checked radio button selects the rejection rule, and if none
    ''' is checked no block runs and the result is empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim VRZ, j, h, i, k As Integer
        Dim Quersumme(15) As Integer
        Dim Tippmessage As String
        Dim z As Integer
        Dim Temp(15) As Integer
        Dim Tippreihe1(13), Tippreihen1(13) As Integer

        If Not GewinnreiheGueltig() Then Exit Sub
        ' Tippreihe1 is 1-based so that its index lines up with the column numbers of Tippreihen.
        ' Index 0 stays 0 and is never compared.
        Tippreihe1(1) = CInt(Me.TextBox1.Text.Substring(0, 1))
        Tippreihe1(2) = CInt(Me.TextBox1.Text.Substring(1, 1))
        Tippreihe1(3) = CInt(Me.TextBox1.Text.Substring(2, 1))
        Tippreihe1(4) = CInt(Me.TextBox1.Text.Substring(3, 1))
        Tippreihe1(5) = CInt(Me.TextBox1.Text.Substring(4, 1))
        Tippreihe1(6) = CInt(Me.TextBox1.Text.Substring(5, 1))
        Tippreihe1(7) = CInt(Me.TextBox1.Text.Substring(6, 1))
        Tippreihe1(8) = CInt(Me.TextBox1.Text.Substring(7, 1))
        Tippreihe1(9) = CInt(Me.TextBox1.Text.Substring(8, 1))
        Tippreihe1(10) = CInt(Me.TextBox1.Text.Substring(9, 1))
        Tippreihe1(11) = CInt(Me.TextBox1.Text.Substring(10, 1))
        Tippreihe1(12) = CInt(Me.TextBox1.Text.Substring(11, 1))
        Tippreihe1(13) = CInt(Me.TextBox1.Text.Substring(12, 1))

        Cursor.Current = Cursors.WaitCursor

        ListBox2.Items.Clear()
        i = 0
        z = 0
        ' Resetting z12 makes this click overwrite N12Tippreihen from index 1. Rows left over from
        ' an earlier, longer result are never read, because every later loop stops at z12 or
        ' AnzahlReihen2.
        z12 = 0
        ' j counts the rows examined so far, so only the very first row (j = 1) is taken without
        ' comparison.
        j = 0
        ' RadioButton1 rejects a row only when three or more kept rows agree with it in at least
        ' 12 of 13 positions: z > 11 counts into k2, and k2 > 2 rejects. Example: kept rows A and
        ' B each match the candidate in 12 positions and C matches in 13, so k2 = 3 and the
        ' candidate is dropped; with only A and B, k2 = 2 and it is kept.
        If RadioButton1.Checked = True Then
            VRZ = AnzahlReihen

            ' VB evaluates a For bound once on entry, so reassigning VRZ to z12 inside the body
            ' does not change how many input rows are visited. Likewise, the inner loop takes a
            ' snapshot of z12 when it starts.
            For h = 1 To VRZ
                j = j + 1
                ' Seeding the kept list with the first row guarantees that every later candidate
                ' has at least one row to compare with.
                If j = 1 Then
                    z12 = z12 + 1
                    N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                    N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                    N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                    N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                    N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                    N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                    N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                    N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                    N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                    N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                    N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                    N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                    N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                End If

                If j <> 1 Then
                    ' k1 is the reject flag and k2 the number of near-identical kept rows. Both
                    ' must be cleared for every candidate, or a verdict would carry over to the
                    ' next row.
                    k1 = 0
                    k2 = 0
                    VRZ = z12
                    For i3 = 1 To VRZ
                        z = 0
                        ' z counts the positions 1 to 13 where the candidate equals kept row i3.
                        ' All 13 positions are compared regardless of SystemZahl. Example: two
                        ' rows that differ only at position 5 give z = 12.
                        If Tippreihen(h, 1) = N12Tippreihen(i3, 1) Then z = z + 1
                        If Tippreihen(h, 2) = N12Tippreihen(i3, 2) Then z = z + 1
                        If Tippreihen(h, 3) = N12Tippreihen(i3, 3) Then z = z + 1
                        If Tippreihen(h, 4) = N12Tippreihen(i3, 4) Then z = z + 1
                        If Tippreihen(h, 5) = N12Tippreihen(i3, 5) Then z = z + 1
                        If Tippreihen(h, 6) = N12Tippreihen(i3, 6) Then z = z + 1
                        If Tippreihen(h, 7) = N12Tippreihen(i3, 7) Then z = z + 1
                        If Tippreihen(h, 8) = N12Tippreihen(i3, 8) Then z = z + 1
                        If Tippreihen(h, 9) = N12Tippreihen(i3, 9) Then z = z + 1
                        If Tippreihen(h, 10) = N12Tippreihen(i3, 10) Then z = z + 1
                        If Tippreihen(h, 11) = N12Tippreihen(i3, 11) Then z = z + 1
                        If Tippreihen(h, 12) = N12Tippreihen(i3, 12) Then z = z + 1
                        If Tippreihen(h, 13) = N12Tippreihen(i3, 13) Then z = z + 1
                        If z > 11 Then k2 = k2 + 1
                    Next i3

                    If k2 > 2 Then k1 = 1

                    ' The accepted row is appended at z12 + 1. Because z12 only grows, every later
                    ' candidate is also compared against this row.
                    If k1 = 0 Then
                        z12 = z12 + 1
                        N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                        N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                        N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                        N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                        N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                        N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                        N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                        N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                        N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                        N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                        N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                        N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                        N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                    End If
                End If
            Next h
        End If

        ' RadioButton2 rejects a row as soon as any kept row matches it in 12 or 13 positions, so
        ' every pair of kept rows differs in at least 2 positions. The inner loop keeps comparing
        ' after k1 is set, which does not change the verdict.
        If RadioButton2.Checked = True Then
            VRZ = AnzahlReihen
            For h = 1 To VRZ
                j = j + 1
                If j = 1 Then
                    z12 = z12 + 1
                    N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                    N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                    N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                    N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                    N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                    N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                    N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                    N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                    N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                    N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                    N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                    N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                    N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                End If

                If j <> 1 Then
                    k1 = 0

                    VRZ = z12
                    For i3 = 1 To VRZ
                        z = 0
                        If Tippreihen(h, 1) = N12Tippreihen(i3, 1) Then z = z + 1
                        If Tippreihen(h, 2) = N12Tippreihen(i3, 2) Then z = z + 1
                        If Tippreihen(h, 3) = N12Tippreihen(i3, 3) Then z = z + 1
                        If Tippreihen(h, 4) = N12Tippreihen(i3, 4) Then z = z + 1
                        If Tippreihen(h, 5) = N12Tippreihen(i3, 5) Then z = z + 1
                        If Tippreihen(h, 6) = N12Tippreihen(i3, 6) Then z = z + 1
                        If Tippreihen(h, 7) = N12Tippreihen(i3, 7) Then z = z + 1
                        If Tippreihen(h, 8) = N12Tippreihen(i3, 8) Then z = z + 1
                        If Tippreihen(h, 9) = N12Tippreihen(i3, 9) Then z = z + 1
                        If Tippreihen(h, 10) = N12Tippreihen(i3, 10) Then z = z + 1
                        If Tippreihen(h, 11) = N12Tippreihen(i3, 11) Then z = z + 1
                        If Tippreihen(h, 12) = N12Tippreihen(i3, 12) Then z = z + 1
                        If Tippreihen(h, 13) = N12Tippreihen(i3, 13) Then z = z + 1
                        If z > 11 Then k1 = 1
                    Next i3

                    If k1 = 0 Then
                        z12 = z12 + 1
                        N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                        N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                        N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                        N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                        N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                        N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                        N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                        N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                        N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                        N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                        N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                        N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                        N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                    End If
                End If
            Next h
        End If

        ' RadioButton3 tightens the rule to z > 10: a single kept row matching in 11 or more
        ' positions rejects the candidate, so every pair of kept rows differs in at least 3
        ' positions.
        If RadioButton3.Checked = True Then
            VRZ = AnzahlReihen
            For h = 1 To VRZ
                j = j + 1
                If j = 1 Then
                    z12 = z12 + 1
                    N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                    N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                    N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                    N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                    N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                    N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                    N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                    N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                    N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                    N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                    N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                    N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                    N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                End If

                If j <> 1 Then
                    k1 = 0

                    VRZ = z12
                    For i3 = 1 To VRZ
                        z = 0
                        If Tippreihen(h, 1) = N12Tippreihen(i3, 1) Then z = z + 1
                        If Tippreihen(h, 2) = N12Tippreihen(i3, 2) Then z = z + 1
                        If Tippreihen(h, 3) = N12Tippreihen(i3, 3) Then z = z + 1
                        If Tippreihen(h, 4) = N12Tippreihen(i3, 4) Then z = z + 1
                        If Tippreihen(h, 5) = N12Tippreihen(i3, 5) Then z = z + 1
                        If Tippreihen(h, 6) = N12Tippreihen(i3, 6) Then z = z + 1
                        If Tippreihen(h, 7) = N12Tippreihen(i3, 7) Then z = z + 1
                        If Tippreihen(h, 8) = N12Tippreihen(i3, 8) Then z = z + 1
                        If Tippreihen(h, 9) = N12Tippreihen(i3, 9) Then z = z + 1
                        If Tippreihen(h, 10) = N12Tippreihen(i3, 10) Then z = z + 1
                        If Tippreihen(h, 11) = N12Tippreihen(i3, 11) Then z = z + 1
                        If Tippreihen(h, 12) = N12Tippreihen(i3, 12) Then z = z + 1
                        If Tippreihen(h, 13) = N12Tippreihen(i3, 13) Then z = z + 1
                        If z > 10 Then k1 = 1
                    Next i3

                    If k1 = 0 Then
                        z12 = z12 + 1
                        N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                        N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                        N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                        N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                        N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                        N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                        N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                        N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                        N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                        N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                        N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                        N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                        N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                    End If
                End If
            Next h
        End If

        ' RadioButton4 uses z > 9: a single kept row with 10 or more equal positions rejects the
        ' candidate, so every pair of kept rows differs in at least 4 positions.
        If RadioButton4.Checked = True Then
            VRZ = AnzahlReihen
            For h = 1 To VRZ
                j = j + 1
                If j = 1 Then
                    z12 = z12 + 1
                    N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                    N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                    N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                    N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                    N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                    N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                    N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                    N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                    N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                    N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                    N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                    N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                    N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                End If

                If j <> 1 Then
                    k1 = 0

                    VRZ = z12
                    For i3 = 1 To VRZ
                        z = 0
                        If Tippreihen(h, 1) = N12Tippreihen(i3, 1) Then z = z + 1
                        If Tippreihen(h, 2) = N12Tippreihen(i3, 2) Then z = z + 1
                        If Tippreihen(h, 3) = N12Tippreihen(i3, 3) Then z = z + 1
                        If Tippreihen(h, 4) = N12Tippreihen(i3, 4) Then z = z + 1
                        If Tippreihen(h, 5) = N12Tippreihen(i3, 5) Then z = z + 1
                        If Tippreihen(h, 6) = N12Tippreihen(i3, 6) Then z = z + 1
                        If Tippreihen(h, 7) = N12Tippreihen(i3, 7) Then z = z + 1
                        If Tippreihen(h, 8) = N12Tippreihen(i3, 8) Then z = z + 1
                        If Tippreihen(h, 9) = N12Tippreihen(i3, 9) Then z = z + 1
                        If Tippreihen(h, 10) = N12Tippreihen(i3, 10) Then z = z + 1
                        If Tippreihen(h, 11) = N12Tippreihen(i3, 11) Then z = z + 1
                        If Tippreihen(h, 12) = N12Tippreihen(i3, 12) Then z = z + 1
                        If Tippreihen(h, 13) = N12Tippreihen(i3, 13) Then z = z + 1
                        If z > 9 Then k1 = 1
                    Next i3

                    If k1 = 0 Then
                        z12 = z12 + 1
                        N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                        N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                        N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                        N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                        N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                        N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                        N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                        N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                        N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                        N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                        N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                        N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                        N12Tippreihen(z12, 13) = Tippreihen(h, 13)
                    End If
                End If
            Next h
        End If

        ' AnzahlReihen2 publishes the number of kept rows together with Tippreihen2. Both are
        ' filled in the loop below, so a reader sees a row count that matches the copied rows.
        AnzahlReihen2 = z12

        ' Each kept row is displayed, copied into Tippreihen2 and scored against the winning row
        ' in one pass.
        For h = 1 To AnzahlReihen2
            Tippmessage = ""
            ' The display shows SystemZahl columns, while the copy and the scoring always use all
            ' 13.
            For k = 1 To SystemZahl
                Tippmessage = Tippmessage + N12Tippreihen(h, k).ToString & " "
            Next
            ListBox2.Items.Add(Tippmessage)

            Tippreihen2(h, 1) = N12Tippreihen(h, 1)
            Tippreihen2(h, 2) = N12Tippreihen(h, 2)
            Tippreihen2(h, 3) = N12Tippreihen(h, 3)
            Tippreihen2(h, 4) = N12Tippreihen(h, 4)
            Tippreihen2(h, 5) = N12Tippreihen(h, 5)
            Tippreihen2(h, 6) = N12Tippreihen(h, 6)
            Tippreihen2(h, 7) = N12Tippreihen(h, 7)
            Tippreihen2(h, 8) = N12Tippreihen(h, 8)
            Tippreihen2(h, 9) = N12Tippreihen(h, 9)
            Tippreihen2(h, 10) = N12Tippreihen(h, 10)
            Tippreihen2(h, 11) = N12Tippreihen(h, 11)
            Tippreihen2(h, 12) = N12Tippreihen(h, 12)
            Tippreihen2(h, 13) = N12Tippreihen(h, 13)

            ' VRZ is reused here as the number of positions in which the kept row equals the
            ' winning row. Tippreihen1 is a fresh local array, so its tallies start at 0 on every
            ' click. Only hit counts of 8 to 13 are tallied. Example: a row that matches the
            ' winning row in 11 positions raises Tippreihen1(11), which appears in TextBox4.
            VRZ = 0
            For k = 1 To 13
                If Tippreihen2(h, k) = Tippreihe1(k) Then VRZ = VRZ + 1
            Next
            If VRZ > 7 Then Tippreihen1(VRZ) += 1
        Next h

        ' Only the tallies for 13, 12, 11 and 10 hits reach the form; the counts for 8 and 9 are
        ' not displayed.
        TextBox2.Text = Tippreihen1(13).ToString
        TextBox3.Text = Tippreihen1(12).ToString
        TextBox4.Text = Tippreihen1(11).ToString
        TextBox5.Text = Tippreihen1(10).ToString

        TBAnzahlReihen2.Text = (AnzahlReihen2).ToString

        Cursor.Current = Cursors.Default

    End Sub


    ''' <summary>
    ''' Lists the shared rows numbered from 1, then tries to restore the last saved winning row into
    ''' TextBox1.
    ''' </summary>
    Private Sub Schneidefrei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Tippmessage As String
        Dim j, i As Integer

        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        For i = 1 To AnzahlReihen
            ' The list is capped at Boxgrenze entries, while the label below shows the full
            ' AnzahlReihen. Example: with Boxgrenze = 500 and 2000 rows, rows 1 to 500 are listed
            ' and the label reads 2000.
            If Boxgrenze < i Then Exit For
            Tippmessage = ""
            For j = 1 To SystemZahl
                Tippmessage = Tippmessage + Tippreihen(i, j).ToString & " "
            Next
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & Tippmessage)
        Next

        TBAnzahlReihen.Text = "Anzahl Reihen : " + AnzahlReihen.ToString

        Cursor.Current = Cursors.Default

        ' GetStore with User Or Assembly scope and Nothing for both evidence arguments opens the
        ' same store that Button3 gets from GetUserStoreForAssembly, so the file written there is
        ' found here. Every exception is swallowed, and TextBox1 then keeps whatever text it had.
        Try
            Dim store As IsolatedStorageFile = _
            IsolatedStorageFile.GetStore(IsolatedStorageScope.User Or IsolatedStorageScope.Assembly, Nothing, Nothing)

            ' GetFileNames with the exact file name returns that name only when the file exists.
            ' In that case the loop reads exactly one string.
            Dim File() As String = store.GetFileNames("Schneidefrei.dat")
            ' FileMode.Open throws when the file does not yet exist, as before the first save, so
            ' control goes straight to the Catch block and the loop never runs.
            Dim _reader As New BinaryReader( _
            New IsolatedStorageFileStream("Schneidefrei.dat", FileMode.Open, store))

            For Each SingleFile As String In File
                If SingleFile = "Schneidefrei.dat" Then
                    ' ReadString expects the length-prefixed string that
                    ' BinaryWriter.Write(String) produces in Button3_Click. Changing either side
                    ' alone breaks the restore.
                    TextBox1.Text = _reader.ReadString
                End If
            Next

            _reader.Close()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds ListBox1 and the count label from the current contents of Tippreihen and
    ''' AnzahlReihen, with the same Boxgrenze cap as at load. It does not touch the saved winning
    ''' row.
    ''' </summary>
    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        Dim Tippmessage As String
        Dim j, i As Integer

        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        For i = 1 To AnzahlReihen
            If Boxgrenze < i Then Exit For
            Tippmessage = ""
            For j = 1 To SystemZahl
                Tippmessage = Tippmessage + Tippreihen(i, j).ToString & " "
            Next
            ListBox1.Items.Add("Nr.: " & i.ToString & " - " & Tippmessage)
        Next

        TBAnzahlReihen.Text = "Anzahl Reihen : " + AnzahlReihen.ToString

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs the same first come, first kept filter as Button1_Click, but with limits taken from the
    ''' user instead of the radio buttons. A candidate is rejected when more than mi kept rows agree
    ''' with it in more than ma positions. Example settings: ma = 11 with mi = 2 reproduces
    ''' RadioButton1; ma = 11, 10 or 9 with mi = 0 reproduces RadioButton2, 3 or 4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim VRZ, h, i, k As Integer
        Dim Quersumme(15) As Integer
        Dim Tippmessage As String
        Dim z As Integer
        Dim Temp(15) As Integer
        Dim Tippreihe1(13), Tippreihen1(13) As Integer
        Dim ma, mi As Integer

        If Not GewinnreiheGueltig() Then Exit Sub
        Tippreihe1(1) = CInt(Me.TextBox1.Text.Substring(0, 1))
        Tippreihe1(2) = CInt(Me.TextBox1.Text.Substring(1, 1))
        Tippreihe1(3) = CInt(Me.TextBox1.Text.Substring(2, 1))
        Tippreihe1(4) = CInt(Me.TextBox1.Text.Substring(3, 1))
        Tippreihe1(5) = CInt(Me.TextBox1.Text.Substring(4, 1))
        Tippreihe1(6) = CInt(Me.TextBox1.Text.Substring(5, 1))
        Tippreihe1(7) = CInt(Me.TextBox1.Text.Substring(6, 1))
        Tippreihe1(8) = CInt(Me.TextBox1.Text.Substring(7, 1))
        Tippreihe1(9) = CInt(Me.TextBox1.Text.Substring(8, 1))
        Tippreihe1(10) = CInt(Me.TextBox1.Text.Substring(9, 1))
        Tippreihe1(11) = CInt(Me.TextBox1.Text.Substring(10, 1))
        Tippreihe1(12) = CInt(Me.TextBox1.Text.Substring(11, 1))
        Tippreihe1(13) = CInt(Me.TextBox1.Text.Substring(12, 1))

        ' z never exceeds 13, so ma = 13 rejects nothing and every row is kept. With mi = 0, a
        ' single near-identical kept row is enough to reject a candidate.
        ma = Convert.ToInt32(NumericUpDown1.Value)
        mi = Convert.ToInt32(NumericUpDown2.Value)

        Cursor.Current = Cursors.WaitCursor

        ListBox2.Items.Clear()

        i = 0
        ' Row 1 is kept without any check, and z12 starts at 1; when AnzahlReihen is 0, z12 is
        ' set back to 0 so the result stays empty.
        N12Tippreihen(1, 1) = Tippreihen(1, 1)
        N12Tippreihen(1, 2) = Tippreihen(1, 2)
        N12Tippreihen(1, 3) = Tippreihen(1, 3)
        N12Tippreihen(1, 4) = Tippreihen(1, 4)
        N12Tippreihen(1, 5) = Tippreihen(1, 5)
        N12Tippreihen(1, 6) = Tippreihen(1, 6)
        N12Tippreihen(1, 7) = Tippreihen(1, 7)
        N12Tippreihen(1, 8) = Tippreihen(1, 8)
        N12Tippreihen(1, 9) = Tippreihen(1, 9)
        N12Tippreihen(1, 10) = Tippreihen(1, 10)
        N12Tippreihen(1, 11) = Tippreihen(1, 11)
        N12Tippreihen(1, 12) = Tippreihen(1, 12)
        N12Tippreihen(1, 13) = Tippreihen(1, 13)
        z12 = 1
        If AnzahlReihen < 1 Then z12 = 0

        VRZ = AnzahlReihen

        ' The loop starts at 2 because row 1 is already taken. When AnzahlReihen is 0 or 1, the
        ' body never runs. Reassigning VRZ inside the loop does not change the bound, which was
        ' evaluated on entry.
        For h = 2 To VRZ
            k1 = 0
            ' Both k1 and k2 are cleared for each candidate, so earlier rows cannot influence its
            ' verdict.
            k2 = 0
            VRZ = z12
            For i3 = 1 To VRZ
                z = 0
                If Tippreihen(h, 1) = N12Tippreihen(i3, 1) Then z = z + 1
                If Tippreihen(h, 2) = N12Tippreihen(i3, 2) Then z = z + 1
                If Tippreihen(h, 3) = N12Tippreihen(i3, 3) Then z = z + 1
                If Tippreihen(h, 4) = N12Tippreihen(i3, 4) Then z = z + 1
                If Tippreihen(h, 5) = N12Tippreihen(i3, 5) Then z = z + 1
                If Tippreihen(h, 6) = N12Tippreihen(i3, 6) Then z = z + 1
                If Tippreihen(h, 7) = N12Tippreihen(i3, 7) Then z = z + 1
                If Tippreihen(h, 8) = N12Tippreihen(i3, 8) Then z = z + 1
                If Tippreihen(h, 9) = N12Tippreihen(i3, 9) Then z = z + 1
                If Tippreihen(h, 10) = N12Tippreihen(i3, 10) Then z = z + 1
                If Tippreihen(h, 11) = N12Tippreihen(i3, 11) Then z = z + 1
                If Tippreihen(h, 12) = N12Tippreihen(i3, 12) Then z = z + 1
                If Tippreihen(h, 13) = N12Tippreihen(i3, 13) Then z = z + 1
                ' k2 counts how many kept rows agree with the candidate in more than ma positions.
                If z > ma Then k2 = k2 + 1
            Next i3

            ' Example: with ma = 10 and mi = 1, a candidate sharing 11 positions with one kept row
            ' gives k2 = 1 and is still kept; a second such kept row makes k2 = 2 and rejects it.
            If k2 > mi Then k1 = 1

            If k1 = 0 Then
                ' The appended row joins the comparison set for every later candidate, exactly as
                ' in Button1_Click.
                z12 = z12 + 1
                N12Tippreihen(z12, 1) = Tippreihen(h, 1)
                N12Tippreihen(z12, 2) = Tippreihen(h, 2)
                N12Tippreihen(z12, 3) = Tippreihen(h, 3)
                N12Tippreihen(z12, 4) = Tippreihen(h, 4)
                N12Tippreihen(z12, 5) = Tippreihen(h, 5)
                N12Tippreihen(z12, 6) = Tippreihen(h, 6)
                N12Tippreihen(z12, 7) = Tippreihen(h, 7)
                N12Tippreihen(z12, 8) = Tippreihen(h, 8)
                N12Tippreihen(z12, 9) = Tippreihen(h, 9)
                N12Tippreihen(z12, 10) = Tippreihen(h, 10)
                N12Tippreihen(z12, 11) = Tippreihen(h, 11)
                N12Tippreihen(z12, 12) = Tippreihen(h, 12)
                N12Tippreihen(z12, 13) = Tippreihen(h, 13)
            End If
        Next h

        AnzahlReihen2 = z12

        ' Display, copy into Tippreihen2 and scoring match Button1_Click. Tippreihen1 is again a
        ' fresh local array, so the hit tallies restart at 0 on every click.
        For h = 1 To AnzahlReihen2
            Tippmessage = ""
            For k = 1 To SystemZahl
                Tippmessage = Tippmessage + N12Tippreihen(h, k).ToString & " "
            Next
            ListBox2.Items.Add(Tippmessage)

            Tippreihen2(h, 1) = N12Tippreihen(h, 1)
            Tippreihen2(h, 2) = N12Tippreihen(h, 2)
            Tippreihen2(h, 3) = N12Tippreihen(h, 3)
            Tippreihen2(h, 4) = N12Tippreihen(h, 4)
            Tippreihen2(h, 5) = N12Tippreihen(h, 5)
            Tippreihen2(h, 6) = N12Tippreihen(h, 6)
            Tippreihen2(h, 7) = N12Tippreihen(h, 7)
            Tippreihen2(h, 8) = N12Tippreihen(h, 8)
            Tippreihen2(h, 9) = N12Tippreihen(h, 9)
            Tippreihen2(h, 10) = N12Tippreihen(h, 10)
            Tippreihen2(h, 11) = N12Tippreihen(h, 11)
            Tippreihen2(h, 12) = N12Tippreihen(h, 12)
            Tippreihen2(h, 13) = N12Tippreihen(h, 13)

            VRZ = 0
            For k = 1 To 13
                If Tippreihen2(h, k) = Tippreihe1(k) Then VRZ = VRZ + 1
            Next
            ' Example: a kept row equal to the winning row in all 13 positions raises
            ' Tippreihen1(13), shown in TextBox2. A row with 7 or fewer hits is not tallied.
            If VRZ > 7 Then Tippreihen1(VRZ) += 1
        Next h

        TextBox2.Text = Tippreihen1(13).ToString
        TextBox3.Text = Tippreihen1(12).ToString
        TextBox4.Text = Tippreihen1(11).ToString
        TextBox5.Text = Tippreihen1(10).ToString

        TBAnzahlReihen2.Text = (AnzahlReihen2).ToString

        Cursor.Current = Cursors.Default

    End Sub


    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' Saves the text of TextBox1 as entered, without the 13-digit check. The Load handler reads it
    ''' back into TextBox1 the next time the form opens.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim uihint As Byte = 0
        Dim uihint1 As Byte = 1

        Try

            Dim store As IsolatedStorageFile = IsolatedStorageFile.GetUserStoreForAssembly
            ' FileMode.Create replaces any earlier file, so only the most recent save is kept.
            Dim stream As IsolatedStorageFileStream = New IsolatedStorageFileStream("Schneidefrei.dat", FileMode.Create, store)
            Dim writer As BinaryWriter = New BinaryWriter(stream)

            ' BinaryWriter.Write(String) writes a length prefix followed by the text, which is the
            ' format ReadString in Schneidefrei_Load reads.
            writer.Write(TextBox1.Text)
            ' Closing the writer flushes it and closes the underlying isolated storage stream, so
            ' the text is written out before the handler returns.
            writer.Close()

        Catch ex As System.Exception
            ' Unlike the silent restore at load, a failed save is reported to the user with the
            ' exception message.
            MessageBox.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

End Class
