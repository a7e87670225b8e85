''' <summary>
''' Thins the shared 13-column table Tippreihen into four reduced sets, kept in N12Tippreihen,
''' N11Tippreihen, N10Tippreihen and N9Tippreihen, with their row counts in z12, z11, z10 and z9.
''' Button1 builds all four sets and shows their counts. Button3 lists the set picked by the radio
''' buttons. Button2 copies that set into Tippreihen2 and puts its count in AnzahlReihen2. Button3
''' and Button2 both read the tables and counts left by the latest Button1 run, so Button1 must run
''' first for them to work on current results. Load and aktualisiere fill ListBox1 with the source
''' rows.
''' </summary>
Public Class Garantieerstellung

    ''' <summary>
    ''' Each set is built greedily in source order: a row is compared with every row already kept
    ''' and is appended only if it is not too close to them. The result therefore depends on row
    ''' order as well as on content. Closeness is the number of the 13 columns whose values are
    ''' equal at the same index, not the number of values the two rows share.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim ip4, z4, ih As Integer
        Dim ia(15), ib(15), ic, id, ie, i2 As Integer

        ' The wait cursor covers the nested scans, whose cost grows with the number of source rows
        ' times the number of rows already kept.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The counts are reset so that each click rebuilds the four sets from scratch. Rows left
        ' past the new counts in the N tables are ignored, because every later reader stops at the
        ' count.
        ih = 0 : z12 = 0 : z11 = 0 : z10 = 0 : z9 = 0
        ic = 0 : id = 0 : ie = 0 : i2 = 0

        ' First set: a row is dropped only when more than two kept rows share at least 12 of its
        ' 13 positions. One or two such near matches are tolerated.
        For ip4 = 1 To AnzahlReihen

            ic = ic + 1
            ' The first source row is always kept, since there is nothing yet to compare it with.
            If ic = 1 Then

                z12 = z12 + 1 : N12Tippreihen(z12, 1) = Tippreihen(ip4, 1)
                N12Tippreihen(z12, 2) = Tippreihen(ip4, 2) : N12Tippreihen(z12, 3) = Tippreihen(ip4, 3)
                N12Tippreihen(z12, 4) = Tippreihen(ip4, 4) : N12Tippreihen(z12, 5) = Tippreihen(ip4, 5)
                N12Tippreihen(z12, 6) = Tippreihen(ip4, 6) : N12Tippreihen(z12, 7) = Tippreihen(ip4, 7)
                N12Tippreihen(z12, 8) = Tippreihen(ip4, 8) : N12Tippreihen(z12, 9) = Tippreihen(ip4, 9)
                N12Tippreihen(z12, 10) = Tippreihen(ip4, 10) : N12Tippreihen(z12, 11) = Tippreihen(ip4, 11)
                N12Tippreihen(z12, 12) = Tippreihen(ip4, 12) : N12Tippreihen(z12, 13) = Tippreihen(ip4, 13)
            End If
            ' Skipping here stops the first row from being compared with its own copy and then
            ' being added a second time.
            If ic = 1 Then Continue For

            ' k2 counts the kept rows that have 12 or 13 equal positions with this row, and k1
            ' turns that count into the keep-or-drop flag.
            k1 = 0 : k2 = 0

            For i3 = 1 To z12

                ' z4 counts the positions 1 to 13 where the source row and kept row i3 hold the
                ' same value.
                z4 = 0
                If Tippreihen(ip4, 1) = N12Tippreihen(i3, 1) Then z4 = z4 + 1
                If Tippreihen(ip4, 2) = N12Tippreihen(i3, 2) Then z4 = z4 + 1
                If Tippreihen(ip4, 3) = N12Tippreihen(i3, 3) Then z4 = z4 + 1
                If Tippreihen(ip4, 4) = N12Tippreihen(i3, 4) Then z4 = z4 + 1
                If Tippreihen(ip4, 5) = N12Tippreihen(i3, 5) Then z4 = z4 + 1
                If Tippreihen(ip4, 6) = N12Tippreihen(i3, 6) Then z4 = z4 + 1
                If Tippreihen(ip4, 7) = N12Tippreihen(i3, 7) Then z4 = z4 + 1
                If Tippreihen(ip4, 8) = N12Tippreihen(i3, 8) Then z4 = z4 + 1
                If Tippreihen(ip4, 9) = N12Tippreihen(i3, 9) Then z4 = z4 + 1
                If Tippreihen(ip4, 10) = N12Tippreihen(i3, 10) Then z4 = z4 + 1
                If Tippreihen(ip4, 11) = N12Tippreihen(i3, 11) Then z4 = z4 + 1
                If Tippreihen(ip4, 12) = N12Tippreihen(i3, 12) Then z4 = z4 + 1
                If Tippreihen(ip4, 13) = N12Tippreihen(i3, 13) Then z4 = z4 + 1
                ' Example: if a kept row differs from the source row in one column, z4 = 12 > 11
                ' and k2 rises. Two differing columns give z4 = 11, which is not counted. An exact
                ' duplicate gives 13 and is counted as well.
                If z4 > 11 Then k2 = k2 + 1

            Next i3

            ' Example: three kept rows, each within one column of the source row, give k2 = 3 > 2,
            ' so the row is dropped. With k2 = 2 the row is still appended.
            If k2 > 2 Then k1 = 1
            ' The row goes to the next free index z12 + 1, so z12 always equals the number of rows
            ' kept so far.
            If k1 = 0 Then

                z12 = z12 + 1 : N12Tippreihen(z12, 1) = Tippreihen(ip4, 1)
                N12Tippreihen(z12, 2) = Tippreihen(ip4, 2) : N12Tippreihen(z12, 3) = Tippreihen(ip4, 3)
                N12Tippreihen(z12, 4) = Tippreihen(ip4, 4) : N12Tippreihen(z12, 5) = Tippreihen(ip4, 5)
                N12Tippreihen(z12, 6) = Tippreihen(ip4, 6) : N12Tippreihen(z12, 7) = Tippreihen(ip4, 7)
                N12Tippreihen(z12, 8) = Tippreihen(ip4, 8) : N12Tippreihen(z12, 9) = Tippreihen(ip4, 9)
                N12Tippreihen(z12, 10) = Tippreihen(ip4, 10) : N12Tippreihen(z12, 11) = Tippreihen(ip4, 11)
                N12Tippreihen(z12, 12) = Tippreihen(ip4, 12) : N12Tippreihen(z12, 13) = Tippreihen(ip4, 13)

            End If

        Next ip4

        ' Second set: this pass is stricter, and a single kept row with 12 or more equal positions
        ' is enough to drop the source row. It uses its own counter id, which starts at 0, so the
        ' first-row branch fires here.
        For ip4 = 1 To AnzahlReihen

            id = id + 1

            If id = 1 Then

                z11 = z11 + 1 : N11Tippreihen(z11, 1) = Tippreihen(ip4, 1)
                N11Tippreihen(z11, 2) = Tippreihen(ip4, 2) : N11Tippreihen(z11, 3) = Tippreihen(ip4, 3)
                N11Tippreihen(z11, 4) = Tippreihen(ip4, 4) : N11Tippreihen(z11, 5) = Tippreihen(ip4, 5)
                N11Tippreihen(z11, 6) = Tippreihen(ip4, 6) : N11Tippreihen(z11, 7) = Tippreihen(ip4, 7)
                N11Tippreihen(z11, 8) = Tippreihen(ip4, 8) : N11Tippreihen(z11, 9) = Tippreihen(ip4, 9)
                N11Tippreihen(z11, 10) = Tippreihen(ip4, 10) : N11Tippreihen(z11, 11) = Tippreihen(ip4, 11)
                N11Tippreihen(z11, 12) = Tippreihen(ip4, 12) : N11Tippreihen(z11, 13) = Tippreihen(ip4, 13)

            End If

            If id = 1 Then Continue For

            k1 = 0

            For i3 = 1 To z11

                z4 = 0
                If Tippreihen(ip4, 1) = N11Tippreihen(i3, 1) Then z4 = z4 + 1
                If Tippreihen(ip4, 2) = N11Tippreihen(i3, 2) Then z4 = z4 + 1
                If Tippreihen(ip4, 3) = N11Tippreihen(i3, 3) Then z4 = z4 + 1
                If Tippreihen(ip4, 4) = N11Tippreihen(i3, 4) Then z4 = z4 + 1
                If Tippreihen(ip4, 5) = N11Tippreihen(i3, 5) Then z4 = z4 + 1
                If Tippreihen(ip4, 6) = N11Tippreihen(i3, 6) Then z4 = z4 + 1
                If Tippreihen(ip4, 7) = N11Tippreihen(i3, 7) Then z4 = z4 + 1
                If Tippreihen(ip4, 8) = N11Tippreihen(i3, 8) Then z4 = z4 + 1
                If Tippreihen(ip4, 9) = N11Tippreihen(i3, 9) Then z4 = z4 + 1
                If Tippreihen(ip4, 10) = N11Tippreihen(i3, 10) Then z4 = z4 + 1
                If Tippreihen(ip4, 11) = N11Tippreihen(i3, 11) Then z4 = z4 + 1
                If Tippreihen(ip4, 12) = N11Tippreihen(i3, 12) Then z4 = z4 + 1
                If Tippreihen(ip4, 13) = N11Tippreihen(i3, 13) Then z4 = z4 + 1
                ' Example: a kept row equal to the source row in 12 columns gives z4 = 12, sets k1
                ' and drops the row, while 11 equal columns keep it. Once k1 is 1 it stays 1, so
                ' the remaining comparisons cannot undo the rejection.
                If z4 > 11 Then k1 = 1

            Next i3

            If k1 = 0 Then

                z11 = z11 + 1 : N11Tippreihen(z11, 1) = Tippreihen(ip4, 1)
                N11Tippreihen(z11, 2) = Tippreihen(ip4, 2) : N11Tippreihen(z11, 3) = Tippreihen(ip4, 3)
                N11Tippreihen(z11, 4) = Tippreihen(ip4, 4) : N11Tippreihen(z11, 5) = Tippreihen(ip4, 5)
                N11Tippreihen(z11, 6) = Tippreihen(ip4, 6) : N11Tippreihen(z11, 7) = Tippreihen(ip4, 7)
                N11Tippreihen(z11, 8) = Tippreihen(ip4, 8) : N11Tippreihen(z11, 9) = Tippreihen(ip4, 9)
                N11Tippreihen(z11, 10) = Tippreihen(ip4, 10) : N11Tippreihen(z11, 11) = Tippreihen(ip4, 11)
                N11Tippreihen(z11, 12) = Tippreihen(ip4, 12) : N11Tippreihen(z11, 13) = Tippreihen(ip4, 13)

            End If

        Next ip4

        ' Third set: a row is dropped when any kept row shares 11 or more positions with it. ic is
        ' not reset and still holds AnzahlReihen from the first set, so the first-row branch does
        ' not fire here. The first row is still kept: with z10 = 0 the comparison loop runs no
        ' times, k1 stays 0, and the row is appended below.
        For ip4 = 1 To AnzahlReihen

            ic = ic + 1

            If ic = 1 Then

                z10 = z10 + 1 : N10Tippreihen(z10, 1) = Tippreihen(ip4, 1)
                N10Tippreihen(z10, 2) = Tippreihen(ip4, 2) : N10Tippreihen(z10, 3) = Tippreihen(ip4, 3)
                N10Tippreihen(z10, 4) = Tippreihen(ip4, 4) : N10Tippreihen(z10, 5) = Tippreihen(ip4, 5)
                N10Tippreihen(z10, 6) = Tippreihen(ip4, 6) : N10Tippreihen(z10, 7) = Tippreihen(ip4, 7)
                N10Tippreihen(z10, 8) = Tippreihen(ip4, 8) : N10Tippreihen(z10, 9) = Tippreihen(ip4, 9)
                N10Tippreihen(z10, 10) = Tippreihen(ip4, 10) : N10Tippreihen(z10, 11) = Tippreihen(ip4, 11)
                N10Tippreihen(z10, 12) = Tippreihen(ip4, 12) : N10Tippreihen(z10, 13) = Tippreihen(ip4, 13)

            End If

            If ic = 1 Then Continue For

            k1 = 0

            For i3 = 1 To z10

                z4 = 0
                If Tippreihen(ip4, 1) = N10Tippreihen(i3, 1) Then z4 = z4 + 1
                If Tippreihen(ip4, 2) = N10Tippreihen(i3, 2) Then z4 = z4 + 1
                If Tippreihen(ip4, 3) = N10Tippreihen(i3, 3) Then z4 = z4 + 1
                If Tippreihen(ip4, 4) = N10Tippreihen(i3, 4) Then z4 = z4 + 1
                If Tippreihen(ip4, 5) = N10Tippreihen(i3, 5) Then z4 = z4 + 1
                If Tippreihen(ip4, 6) = N10Tippreihen(i3, 6) Then z4 = z4 + 1
                If Tippreihen(ip4, 7) = N10Tippreihen(i3, 7) Then z4 = z4 + 1
                If Tippreihen(ip4, 8) = N10Tippreihen(i3, 8) Then z4 = z4 + 1
                If Tippreihen(ip4, 9) = N10Tippreihen(i3, 9) Then z4 = z4 + 1
                If Tippreihen(ip4, 10) = N10Tippreihen(i3, 10) Then z4 = z4 + 1
                If Tippreihen(ip4, 11) = N10Tippreihen(i3, 11) Then z4 = z4 + 1
                If Tippreihen(ip4, 12) = N10Tippreihen(i3, 12) Then z4 = z4 + 1
                If Tippreihen(ip4, 13) = N10Tippreihen(i3, 13) Then z4 = z4 + 1
                ' Example: 11 equal columns give z4 = 11 > 10 and drop the row, while 10 equal
                ' columns keep it. A row that passed the second set with exactly 11 matches can
                ' therefore be dropped here.
                If z4 > 10 Then k1 = 1

            Next i3

            If k1 = 0 Then

                z10 = z10 + 1 : N10Tippreihen(z10, 1) = Tippreihen(ip4, 1)
                N10Tippreihen(z10, 2) = Tippreihen(ip4, 2) : N10Tippreihen(z10, 3) = Tippreihen(ip4, 3)
                N10Tippreihen(z10, 4) = Tippreihen(ip4, 4) : N10Tippreihen(z10, 5) = Tippreihen(ip4, 5)
                N10Tippreihen(z10, 6) = Tippreihen(ip4, 6) : N10Tippreihen(z10, 7) = Tippreihen(ip4, 7)
                N10Tippreihen(z10, 8) = Tippreihen(ip4, 8) : N10Tippreihen(z10, 9) = Tippreihen(ip4, 9)
                N10Tippreihen(z10, 10) = Tippreihen(ip4, 10) : N10Tippreihen(z10, 11) = Tippreihen(ip4, 11)
                N10Tippreihen(z10, 12) = Tippreihen(ip4, 12) : N10Tippreihen(z10, 13) = Tippreihen(ip4, 13)

            End If

        Next ip4

        ' Fourth set: a row is dropped when any kept row shares 10 or more positions with it. ic
        ' is again past 1, and as in the third set the first row is kept through the empty
        ' comparison loop.
        For ip4 = 1 To AnzahlReihen

            ic = ic + 1
            If ic = 1 Then

                z9 = z9 + 1 : N9Tippreihen(z9, 1) = Tippreihen(ip4, 1)
                N9Tippreihen(z9, 2) = Tippreihen(ip4, 2) : N9Tippreihen(z9, 3) = Tippreihen(ip4, 3)
                N9Tippreihen(z9, 4) = Tippreihen(ip4, 4) : N9Tippreihen(z9, 5) = Tippreihen(ip4, 5)
                N9Tippreihen(z9, 6) = Tippreihen(ip4, 6) : N9Tippreihen(z9, 7) = Tippreihen(ip4, 7)
                N9Tippreihen(z9, 8) = Tippreihen(ip4, 8) : N9Tippreihen(z9, 9) = Tippreihen(ip4, 9)
                N9Tippreihen(z9, 10) = Tippreihen(ip4, 10) : N9Tippreihen(z9, 11) = Tippreihen(ip4, 11)
                N9Tippreihen(z9, 12) = Tippreihen(ip4, 12) : N9Tippreihen(z9, 13) = Tippreihen(ip4, 13)

            End If

            If ic = 1 Then Continue For

            k1 = 0

            For i3 = 1 To z9

                z4 = 0
                If Tippreihen(ip4, 1) = N9Tippreihen(i3, 1) Then z4 = z4 + 1
                If Tippreihen(ip4, 2) = N9Tippreihen(i3, 2) Then z4 = z4 + 1
                If Tippreihen(ip4, 3) = N9Tippreihen(i3, 3) Then z4 = z4 + 1
                If Tippreihen(ip4, 4) = N9Tippreihen(i3, 4) Then z4 = z4 + 1
                If Tippreihen(ip4, 5) = N9Tippreihen(i3, 5) Then z4 = z4 + 1
                If Tippreihen(ip4, 6) = N9Tippreihen(i3, 6) Then z4 = z4 + 1
                If Tippreihen(ip4, 7) = N9Tippreihen(i3, 7) Then z4 = z4 + 1
                If Tippreihen(ip4, 8) = N9Tippreihen(i3, 8) Then z4 = z4 + 1
                If Tippreihen(ip4, 9) = N9Tippreihen(i3, 9) Then z4 = z4 + 1
                If Tippreihen(ip4, 10) = N9Tippreihen(i3, 10) Then z4 = z4 + 1
                If Tippreihen(ip4, 11) = N9Tippreihen(i3, 11) Then z4 = z4 + 1
                If Tippreihen(ip4, 12) = N9Tippreihen(i3, 12) Then z4 = z4 + 1
                If Tippreihen(ip4, 13) = N9Tippreihen(i3, 13) Then z4 = z4 + 1
                ' Example: 10 equal columns give z4 = 10 > 9 and drop the row, while 9 equal
                ' columns keep it.
                If z4 > 9 Then k1 = 1

            Next i3

            If k1 = 0 Then

                z9 = z9 + 1 : N9Tippreihen(z9, 1) = Tippreihen(ip4, 1)
                N9Tippreihen(z9, 2) = Tippreihen(ip4, 2) : N9Tippreihen(z9, 3) = Tippreihen(ip4, 3)
                N9Tippreihen(z9, 4) = Tippreihen(ip4, 4) : N9Tippreihen(z9, 5) = Tippreihen(ip4, 5)
                N9Tippreihen(z9, 6) = Tippreihen(ip4, 6) : N9Tippreihen(z9, 7) = Tippreihen(ip4, 7)
                N9Tippreihen(z9, 8) = Tippreihen(ip4, 8) : N9Tippreihen(z9, 9) = Tippreihen(ip4, 9)
                N9Tippreihen(z9, 10) = Tippreihen(ip4, 10) : N9Tippreihen(z9, 11) = Tippreihen(ip4, 11)
                N9Tippreihen(z9, 12) = Tippreihen(ip4, 12) : N9Tippreihen(z9, 13) = Tippreihen(ip4, 13)

            End If

        Next ip4

        ' The counts go to the four text boxes in the order z12, z11, z10, z9. The tables stay
        ' filled for Button3 and Button2 to read.
        TextBox19.Text = z12.ToString : TextBox20.Text = z11.ToString
        TextBox21.Text = z10.ToString : TextBox312.Text = z9.ToString

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Lists the source rows as "Nr.: n - " followed by the row's values, each followed by a space.
    ''' At most Boxgrenze rows are listed, while the label always shows the full AnzahlReihen.
    ''' </summary>
    Private Sub Garantieerstellung_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Einsatzes As String : Dim ic, id As Integer
        ListBox1.Items.Clear()

        For ic = 1 To AnzahlReihen

            ' The list stops after Boxgrenze rows, and when Boxgrenze is 0 or less it stays empty.
            If Boxgrenze < ic Then Exit For
            Einsatzes = ""

            ' This view shows SystemZahl columns per row, while the reductions in Button1 always
            ' compare and copy 13 columns.
            For id = 1 To SystemZahl
                Einsatzes = Einsatzes + Tippreihen(ic, id).ToString + " "
            Next id

            ListBox1.Items.Add("Nr.: " + ic.ToString + " - " + Einsatzes)

        Next ic

        TBAnzahlReihen.Text = "Anzahl Reihen :" + AnzahlReihen.ToString

    End Sub

    ''' <summary>
    ''' Runs the same listing as on load, so ListBox1 can be redrawn after Tippreihen, AnzahlReihen
    ''' or Boxgrenze change while the form is open.
    ''' </summary>
    Private Sub aktualisiere_Click(sender As Object, e As EventArgs) Handles aktualisiere.Click

        Dim Einsatzes As String : Dim ic, id As Integer
        ListBox1.Items.Clear()

        For ic = 1 To AnzahlReihen

            If Boxgrenze < ic Then Exit For
            Einsatzes = ""

            For id = 1 To SystemZahl
                Einsatzes = Einsatzes + Tippreihen(ic, id).ToString + " "
            Next id

            ListBox1.Items.Add("Nr.: " + ic.ToString + " - " + Einsatzes)

        Next ic

        TBAnzahlReihen.Text = "Anzahl Reihen :" + AnzahlReihen.ToString

    End Sub

    ''' <summary>
    ''' Shows the reduced set chosen by the radio buttons in ListView1. The first column holds the
    ''' 1-based row index, followed by the 13 values of that row.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The ListViewItem created here is replaced on every pass of the loops before it is used.
        Dim item1 As New ListViewItem : Dim z1, i As Integer

        z1 = 0 : ListView1.Items.Clear()

        ' Each block checks only its own radio button, so if none is checked the list stays
        ' cleared. z1 is shared by all four blocks and is not reset between them.
        If RadioButton1.Checked = True Then

            For i = 1 To z12

                z1 = z1 + 1
                item1 = New ListViewItem(i.ToString)
                ' z1 runs 1, 2, 1, 2, and so on, so rows 2, 4, 6 and onward get a pale green
                ' background. For example, row 1 has z1 = 1 and stays plain, while row 2 has z1 =
                ' 2, is coloured, and then z1 is reset to 0.
                If z1 = 2 Then item1.BackColor = Color.PaleGreen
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
                ' The reset after the coloured row makes the next row start a new plain-then-green
                ' pair.
                If z1 = 2 Then z1 = 0

            Next i

        End If

        ' Same listing, read from the set built with the single-match, 12-position limit.
        If RadioButton2.Checked = True Then

            For i = 1 To z11

                z1 = z1 + 1
                item1 = New ListViewItem(i.ToString)
                If z1 = 2 Then item1.BackColor = Color.PaleGreen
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
                If z1 = 2 Then z1 = 0

            Next i

        End If

        If RadioButton3.Checked = True Then

            For i = 1 To z10

                z1 = z1 + 1
                item1 = New ListViewItem(i.ToString)
                If z1 = 2 Then item1.BackColor = Color.PaleGreen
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
                If z1 = 2 Then z1 = 0

            Next i

        End If

        ' Same listing, read from the set that rejects any row sharing 10 or more positions with a
        ' kept row.
        If RadioButton4.Checked = True Then

            For i = 1 To z9

                z1 = z1 + 1
                item1 = New ListViewItem(i.ToString)
                If z1 = 2 Then item1.BackColor = Color.PaleGreen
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
                If z1 = 2 Then z1 = 0

            Next i

        End If

    End Sub

    ''' <summary>
    ''' Copies the chosen reduced set into Tippreihen2 and sets AnzahlReihen2 to its size. Only rows
    ''' 1 up to the count are written, so rows beyond AnzahlReihen2 keep their earlier contents. If
    ''' no radio button is checked, neither Tippreihen2 nor AnzahlReihen2 changes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If RadioButton1.Checked = True Then

            For i = 1 To z12

                Tippreihen2(i, 1) = N12Tippreihen(i, 1) : Tippreihen2(i, 2) = N12Tippreihen(i, 2)
                Tippreihen2(i, 3) = N12Tippreihen(i, 3) : Tippreihen2(i, 4) = N12Tippreihen(i, 4)
                Tippreihen2(i, 5) = N12Tippreihen(i, 5) : Tippreihen2(i, 6) = N12Tippreihen(i, 6)
                Tippreihen2(i, 7) = N12Tippreihen(i, 7) : Tippreihen2(i, 8) = N12Tippreihen(i, 8)
                Tippreihen2(i, 9) = N12Tippreihen(i, 9) : Tippreihen2(i, 10) = N12Tippreihen(i, 10)
                Tippreihen2(i, 11) = N12Tippreihen(i, 11) : Tippreihen2(i, 12) = N12Tippreihen(i, 12)
                ' Column 0 of each copied row is set to 13, the number of values copied into
                ' columns 1 to 13.
                Tippreihen2(i, 13) = N12Tippreihen(i, 13) : Tippreihen2(i, 0) = 13

            Next i
            ' The count is set after the copy. For an empty set (z12 = 0) no rows are copied and
            ' AnzahlReihen2 becomes 0.
            AnzahlReihen2 = z12

        End If

        If RadioButton2.Checked = True Then

            For i = 1 To z11

                Tippreihen2(i, 1) = N11Tippreihen(i, 1) : Tippreihen2(i, 2) = N11Tippreihen(i, 2)
                Tippreihen2(i, 3) = N11Tippreihen(i, 3) : Tippreihen2(i, 4) = N11Tippreihen(i, 4)
                Tippreihen2(i, 5) = N11Tippreihen(i, 5) : Tippreihen2(i, 6) = N11Tippreihen(i, 6)
                Tippreihen2(i, 7) = N11Tippreihen(i, 7) : Tippreihen2(i, 8) = N11Tippreihen(i, 8)
                Tippreihen2(i, 9) = N11Tippreihen(i, 9) : Tippreihen2(i, 10) = N11Tippreihen(i, 10)
                Tippreihen2(i, 11) = N11Tippreihen(i, 11) : Tippreihen2(i, 12) = N11Tippreihen(i, 12)
                Tippreihen2(i, 13) = N11Tippreihen(i, 13) : Tippreihen2(i, 0) = 13

            Next i
            AnzahlReihen2 = z11

        End If

        ' Copies the set built with the 11-position limit, where one close kept row is enough to
        ' drop a row.
        If RadioButton3.Checked = True Then

            For i = 1 To z10

                Tippreihen2(i, 1) = N10Tippreihen(i, 1) : Tippreihen2(i, 2) = N10Tippreihen(i, 2)
                Tippreihen2(i, 3) = N10Tippreihen(i, 3) : Tippreihen2(i, 4) = N10Tippreihen(i, 4)
                Tippreihen2(i, 5) = N10Tippreihen(i, 5) : Tippreihen2(i, 6) = N10Tippreihen(i, 6)
                Tippreihen2(i, 7) = N10Tippreihen(i, 7) : Tippreihen2(i, 8) = N10Tippreihen(i, 8)
                Tippreihen2(i, 9) = N10Tippreihen(i, 9) : Tippreihen2(i, 10) = N10Tippreihen(i, 10)
                Tippreihen2(i, 11) = N10Tippreihen(i, 11) : Tippreihen2(i, 12) = N10Tippreihen(i, 12)
                Tippreihen2(i, 13) = N10Tippreihen(i, 13) : Tippreihen2(i, 0) = 13

            Next i
            AnzahlReihen2 = z10

        End If

        ' Copies the set built with the 10-position limit, using the same row layout and column 0
        ' value as the other branches.
        If RadioButton4.Checked = True Then

            For i = 1 To z9

                Tippreihen2(i, 1) = N9Tippreihen(i, 1) : Tippreihen2(i, 2) = N9Tippreihen(i, 2)
                Tippreihen2(i, 3) = N9Tippreihen(i, 3) : Tippreihen2(i, 4) = N9Tippreihen(i, 4)
                Tippreihen2(i, 5) = N9Tippreihen(i, 5) : Tippreihen2(i, 6) = N9Tippreihen(i, 6)
                Tippreihen2(i, 7) = N9Tippreihen(i, 7) : Tippreihen2(i, 8) = N9Tippreihen(i, 8)
                Tippreihen2(i, 9) = N9Tippreihen(i, 9) : Tippreihen2(i, 10) = N9Tippreihen(i, 10)
                Tippreihen2(i, 11) = N9Tippreihen(i, 11) : Tippreihen2(i, 12) = N9Tippreihen(i, 12)
                Tippreihen2(i, 13) = N9Tippreihen(i, 13) : Tippreihen2(i, 0) = 13
            Next i
            ' AnzahlReihen2 takes z9 as left by the latest Button1 run.
            AnzahlReihen2 = z9

        End If

    End Sub

End Class
