''' <summary>
''' Shows and passes on sets of rows held in the two-dimensional arrays N12Tippreihen,
''' N11Tippreihen, N10Tippreihen and N9Tippreihen, with four radio buttons choosing which array is
''' used. Button1 fills ListView1 with the chosen array's rows, numbered from 1, and tints every
''' second row pale green. Button2 copies the chosen array's rows into the shared array Tippreihen2
''' and records their count in AnzahlReihen2, so code outside this form can read that pair
''' afterwards. The two handlers share no state with each other and can be clicked in either order.
''' Each handler reads the radio buttons at click time, and each of its four blocks runs only when
''' its own button is checked.
''' </summary>
Public Class GReihen_Anzeigen
    ''' <summary>
    ''' Builds one list row per array row i, with i as the first column and array columns 1 through
    ''' 13 as the thirteen following columns. Column 0 of the source array is never shown. If the
    ''' loop bound (z12, z11, z10 or z9) is zero or negative, the loop body never runs and the list
    ''' stays empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim item1 As New ListViewItem
        Dim Zähler As Integer = 0
        Dim i As Integer
        ' Clearing first means each click replaces the previous listing instead of adding to it.
        ' With no radio button checked, the list is left empty.
        ListView1.Items.Clear()
        If RadioButton1.Checked = True Then
            For i = 1 To z12
                ' Zähler counts 1, 2, 1, 2 across rows. For i = 1 it becomes 1 and the row keeps
                ' the default color; for i = 2 it becomes 2 and the row is tinted, then it is
                ' reset to 0 below, so i = 3 starts again at 1. It is not reset between the four
                ' blocks, so the stripe pattern would carry on if more than one block ran.
                Zähler = Zähler + 1
                item1 = New ListViewItem((i).ToString)
                If Zähler = 2 Then
                    item1.BackColor = System.Drawing.Color.PaleGreen
                End If
                ' Each sub-item is the array value converted with ToString, so the listed columns
                ' hold text. An index past the array's upper bound throws
                ' IndexOutOfRangeException.
                item1.SubItems.Add(N12Tippreihen(i, 1).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 2).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 3).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 4).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 5).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 6).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 7).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 8).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 9).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 10).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 11).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 12).ToString)
                item1.SubItems.Add(N12Tippreihen(i, 13).ToString)
                ListView1.Items.Add(item1)
                ' The reset has to come after the color check above. Resetting before that check
                ' would leave Zähler at 0 there, and the second row would never be tinted.
                If Zähler = 2 Then
                    Zähler = 0
                End If
            Next
        End If
        ' Same row-building steps as the block above, reading N11Tippreihen up to z11.
        If RadioButton2.Checked = True Then
            For i = 1 To z11
                Zähler = Zähler + 1
                item1 = New ListViewItem((i).ToString)
                If Zähler = 2 Then
                    item1.BackColor = System.Drawing.Color.PaleGreen
                End If
                item1.SubItems.Add(N11Tippreihen(i, 1).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 2).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 3).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 4).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 5).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 6).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 7).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 8).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 9).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 10).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 11).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 12).ToString)
                item1.SubItems.Add(N11Tippreihen(i, 13).ToString)
                ListView1.Items.Add(item1)
                If Zähler = 2 Then
                    Zähler = 0
                End If
            Next
        End If
        If RadioButton3.Checked = True Then
            For i = 1 To z10
                Zähler = Zähler + 1
                item1 = New ListViewItem((i).ToString)
                If Zähler = 2 Then
                    item1.BackColor = System.Drawing.Color.PaleGreen
                End If
                item1.SubItems.Add(N10Tippreihen(i, 1).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 2).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 3).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 4).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 5).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 6).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 7).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 8).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 9).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 10).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 11).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 12).ToString)
                item1.SubItems.Add(N10Tippreihen(i, 13).ToString)
                ListView1.Items.Add(item1)
                If Zähler = 2 Then
                    Zähler = 0
                End If
            Next
        End If
        ' The z9 block follows the same 1, 2 tinting pattern and the same column layout.
        If RadioButton4.Checked = True Then
            For i = 1 To z9
                Zähler = Zähler + 1
                item1 = New ListViewItem((i).ToString)
                If Zähler = 2 Then
                    item1.BackColor = System.Drawing.Color.PaleGreen
                End If
                item1.SubItems.Add(N9Tippreihen(i, 1).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 2).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 3).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 4).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 5).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 6).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 7).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 8).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 9).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 10).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 11).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 12).ToString)
                item1.SubItems.Add(N9Tippreihen(i, 13).ToString)
                ListView1.Items.Add(item1)
                If Zähler = 2 Then
                    Zähler = 0
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies the chosen source rows into Tippreihen2 row for row, using the same index i, so row
    ''' numbers match those Button1 shows in ListView1. Tippreihen2 must have at least as many rows
    ''' as the chosen count and at least 14 columns (indices 0 to 13); otherwise the assignment
    ''' throws.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If RadioButton1.Checked = True Then
            For i = 1 To z12
                ' Column 0 of every copied row is set to the constant 13, while columns 1 to 13
                ' take the source values. The source array's own column 0 is not copied.
                Tippreihen2(i, 0) = 13
                Tippreihen2(i, 1) = N12Tippreihen(i, 1)
                Tippreihen2(i, 2) = N12Tippreihen(i, 2)
                Tippreihen2(i, 3) = N12Tippreihen(i, 3)
                Tippreihen2(i, 4) = N12Tippreihen(i, 4)
                Tippreihen2(i, 5) = N12Tippreihen(i, 5)
                Tippreihen2(i, 6) = N12Tippreihen(i, 6)
                Tippreihen2(i, 7) = N12Tippreihen(i, 7)
                Tippreihen2(i, 8) = N12Tippreihen(i, 8)
                Tippreihen2(i, 9) = N12Tippreihen(i, 9)
                Tippreihen2(i, 10) = N12Tippreihen(i, 10)
                Tippreihen2(i, 11) = N12Tippreihen(i, 11)
                Tippreihen2(i, 12) = N12Tippreihen(i, 12)
                Tippreihen2(i, 13) = N12Tippreihen(i, 13)
            Next
            ' AnzahlReihen2 is set only after the copy finishes and only inside the checked block.
            ' Rows of Tippreihen2 beyond this count are not cleared and keep whatever they held
            ' before, so readers should stop at AnzahlReihen2. With no radio button checked,
            ' neither Tippreihen2 nor AnzahlReihen2 changes.
            AnzahlReihen2 = z12
        End If
        If RadioButton2.Checked = True Then
            For i = 1 To z11
                Tippreihen2(i, 0) = 13
                Tippreihen2(i, 1) = N11Tippreihen(i, 1)
                Tippreihen2(i, 2) = N11Tippreihen(i, 2)
                Tippreihen2(i, 3) = N11Tippreihen(i, 3)
                Tippreihen2(i, 4) = N11Tippreihen(i, 4)
                Tippreihen2(i, 5) = N11Tippreihen(i, 5)
                Tippreihen2(i, 6) = N11Tippreihen(i, 6)
                Tippreihen2(i, 7) = N11Tippreihen(i, 7)
                Tippreihen2(i, 8) = N11Tippreihen(i, 8)
                Tippreihen2(i, 9) = N11Tippreihen(i, 9)
                Tippreihen2(i, 10) = N11Tippreihen(i, 10)
                Tippreihen2(i, 11) = N11Tippreihen(i, 11)
                Tippreihen2(i, 12) = N11Tippreihen(i, 12)
                Tippreihen2(i, 13) = N11Tippreihen(i, 13)
            Next
            ' For example, if z11 is 5, rows 1 to 5 of Tippreihen2 are overwritten and
            ' AnzahlReihen2 becomes 5, even if an earlier click had stored more rows.
            AnzahlReihen2 = z11
        End If
        If RadioButton3.Checked = True Then
            For i = 1 To z10
                Tippreihen2(i, 0) = 13
                Tippreihen2(i, 1) = N10Tippreihen(i, 1)
                Tippreihen2(i, 2) = N10Tippreihen(i, 2)
                Tippreihen2(i, 3) = N10Tippreihen(i, 3)
                Tippreihen2(i, 4) = N10Tippreihen(i, 4)
                Tippreihen2(i, 5) = N10Tippreihen(i, 5)
                Tippreihen2(i, 6) = N10Tippreihen(i, 6)
                Tippreihen2(i, 7) = N10Tippreihen(i, 7)
                Tippreihen2(i, 8) = N10Tippreihen(i, 8)
                Tippreihen2(i, 9) = N10Tippreihen(i, 9)
                Tippreihen2(i, 10) = N10Tippreihen(i, 10)
                Tippreihen2(i, 11) = N10Tippreihen(i, 11)
                Tippreihen2(i, 12) = N10Tippreihen(i, 12)
                Tippreihen2(i, 13) = N10Tippreihen(i, 13)
            Next
            AnzahlReihen2 = z10
        End If
        If RadioButton4.Checked = True Then
            For i = 1 To z9
                Tippreihen2(i, 0) = 13
                Tippreihen2(i, 1) = N9Tippreihen(i, 1)
                Tippreihen2(i, 2) = N9Tippreihen(i, 2)
                Tippreihen2(i, 3) = N9Tippreihen(i, 3)
                Tippreihen2(i, 4) = N9Tippreihen(i, 4)
                Tippreihen2(i, 5) = N9Tippreihen(i, 5)
                Tippreihen2(i, 6) = N9Tippreihen(i, 6)
                Tippreihen2(i, 7) = N9Tippreihen(i, 7)
                Tippreihen2(i, 8) = N9Tippreihen(i, 8)
                Tippreihen2(i, 9) = N9Tippreihen(i, 9)
                Tippreihen2(i, 10) = N9Tippreihen(i, 10)
                Tippreihen2(i, 11) = N9Tippreihen(i, 11)
                Tippreihen2(i, 12) = N9Tippreihen(i, 12)
                Tippreihen2(i, 13) = N9Tippreihen(i, 13)
            Next
            ' The same count rule holds for the z9 block: the count set here matches the rows just
            ' written.
            AnzahlReihen2 = z9
        End If
    End Sub
End Class
