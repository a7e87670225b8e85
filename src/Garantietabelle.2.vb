' Shows statistics for the tip rows in Tippreihen, covering row indices 1 to AnzahlReihen and
' positions 1 to SystemZahl. The Load handler and the aktualisieren refresh handler run the same
' pipeline. They clear the counters, count how often 1, 0 and 2 occur at each position, and list
' the leading rows in ListBox1. They then take per-row minimum and maximum value counts and the
' longest run of one value, classify each position by how many different values it takes, and
' write every result into the text boxes. Button1 exports a report page through DatenToHtml and
' opens it.
Partial Public Class Garantietabelle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-position tally indexed (position, value): the second index is the tip value itself (1, 0
    ''' or 2), so imz(4, 2) is the number of rows with a 2 at position 4. Index 0 of the first
    ''' dimension is never used.
    ''' </summary>
    Private imz(15, 2) As Integer
    Private im(15, 2) As Byte

    ''' <summary>
    ''' Number of positions whose column holds exactly one, two or three different values, filled by
    ''' the classification loop at the end of each handler.
    ''' </summary>
    Private ABank, AZweiwege, ADreiwege As Integer
    ''' <summary>
    ''' Scratch tallies for the row being scanned: how many of its positions hold 1, 0 and 2. They
    ''' are reset at the start of every row.
    ''' </summary>
    Private Anzahl1, Anzahl0, Anzahl2 As Integer
    ''' <summary>
    ''' Smallest per-row tallies over all rows. They start at 16 so that the first real row, which
    ''' has at most 15 positions, always replaces them.
    ''' </summary>
    Private Anzahl1min, Anzahl0min, Anzahl2min As Integer
    Private Anzahl1max, Anzahl0max, Anzahl2max As Integer
    ''' <summary>
    ''' Longest streak of equal neighbours found so far, counted in adjacent pairs rather than
    ''' positions. The display adds one to turn pairs into a run length.
    ''' </summary>
    Private ATipp1max, ATipp0max, ATipp2max As Integer
    ''' <summary>
    ''' Per-position counts of 0, 1 and 2. They hold the same numbers as imz but are filled in the
    ''' second pass.
    ''' </summary>
    Private A0er(15), A1er(15), A2er(15) As Integer
    ''' <summary>
    ''' Current streak length in pairs for each value while one row is walked from left to right.
    ''' </summary>
    Private ATipp1er, ATipp0er, ATipp2er As Integer
    Private AnzahlHTMLReihen As Integer

    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills every statistic once when the form opens. It reads the shared row table and writes
    ''' only this form's fields and controls.
    ''' </summary>
    Private Sub Garantietabelle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RT, i, j As Integer
        Dim T As String

        Formularoptik()

        ' Clears the list so that only rows from this run are shown. The imz tallies below are
        ' zeroed explicitly because they are form fields that keep old values.
        ListBox1.Items.Clear()
        imz(1, 1) = 0 : imz(1, 0) = 0 : imz(1, 2) = 0
        imz(2, 1) = 0 : imz(2, 0) = 0 : imz(2, 2) = 0
        imz(3, 1) = 0 : imz(3, 0) = 0 : imz(3, 2) = 0
        imz(4, 1) = 0 : imz(4, 0) = 0 : imz(4, 2) = 0
        imz(5, 1) = 0 : imz(5, 0) = 0 : imz(5, 2) = 0
        imz(6, 1) = 0 : imz(6, 0) = 0 : imz(6, 2) = 0
        imz(7, 1) = 0 : imz(7, 0) = 0 : imz(7, 2) = 0
        imz(8, 1) = 0 : imz(8, 0) = 0 : imz(8, 2) = 0
        imz(9, 1) = 0 : imz(9, 0) = 0 : imz(9, 2) = 0
        imz(10, 1) = 0 : imz(10, 0) = 0 : imz(10, 2) = 0
        imz(11, 1) = 0 : imz(11, 0) = 0 : imz(11, 2) = 0
        imz(12, 1) = 0 : imz(12, 0) = 0 : imz(12, 2) = 0
        imz(13, 1) = 0 : imz(13, 0) = 0 : imz(13, 2) = 0
        imz(14, 1) = 0 : imz(14, 0) = 0 : imz(14, 2) = 0
        imz(15, 1) = 0 : imz(15, 0) = 0 : imz(15, 2) = 0
        ' First pass: one visit per row and position increments exactly one imz cell when the
        ' value is 0, 1 or 2. Any other value is not counted anywhere.
        For RT = 1 To AnzahlReihen
            For i = 1 To SystemZahl
                If Tippreihen(RT, i) = 1 Then imz(i, 1) += 1
                If Tippreihen(RT, i) = 0 Then imz(i, 0) += 1
                If Tippreihen(RT, i) = 2 Then imz(i, 2) += 1
            Next
            ' Only rows with an index below Boxgrenze go into the list box, so Boxgrenze = 11
            ' shows rows 1 to 10. The counting above still covers every row.
            If Boxgrenze > RT Then
                T = ""
                For i = 1 To SystemZahl
                    ' Each listed line holds the row's values separated by spaces, with a trailing
                    ' space, e.g. "1 0 2 ".
                    T = T & Tippreihen(RT, i).ToString & " "
                Next
                ListBox1.Items.Add(T)
            End If
        Next
        ' Total row count, followed by the fifteen positions' counts in the order value 1, value
        ' 0, value 2, three boxes per position. These boxes are filled for all fifteen positions
        ' even when SystemZahl is smaller.
        TextBox17.Text = AnzahlReihen
        TextBox18.Text = imz(1, 1).ToString
        TextBox19.Text = imz(1, 0).ToString
        TextBox20.Text = imz(1, 2).ToString
        TextBox21.Text = imz(2, 1).ToString
        TextBox22.Text = imz(2, 0).ToString
        TextBox23.Text = imz(2, 2).ToString
        TextBox24.Text = imz(3, 1).ToString
        TextBox25.Text = imz(3, 0).ToString
        TextBox26.Text = imz(3, 2).ToString
        TextBox27.Text = imz(4, 1).ToString
        TextBox28.Text = imz(4, 0).ToString
        TextBox29.Text = imz(4, 2).ToString
        TextBox30.Text = imz(5, 1).ToString
        TextBox31.Text = imz(5, 0).ToString
        TextBox32.Text = imz(5, 2).ToString
        TextBox33.Text = imz(6, 1).ToString
        TextBox34.Text = imz(6, 0).ToString
        TextBox35.Text = imz(6, 2).ToString
        TextBox36.Text = imz(7, 1).ToString
        TextBox37.Text = imz(7, 0).ToString
        TextBox38.Text = imz(7, 2).ToString
        TextBox39.Text = imz(8, 1).ToString
        TextBox40.Text = imz(8, 0).ToString
        TextBox41.Text = imz(8, 2).ToString
        TextBox42.Text = imz(9, 1).ToString
        TextBox43.Text = imz(9, 0).ToString
        TextBox44.Text = imz(9, 2).ToString
        TextBox45.Text = imz(10, 1).ToString
        TextBox46.Text = imz(10, 0).ToString
        TextBox47.Text = imz(10, 2).ToString
        TextBox48.Text = imz(11, 1).ToString
        TextBox49.Text = imz(11, 0).ToString
        TextBox50.Text = imz(11, 2).ToString
        TextBox51.Text = imz(12, 1).ToString
        TextBox52.Text = imz(12, 0).ToString
        TextBox53.Text = imz(12, 2).ToString
        TextBox54.Text = imz(13, 1).ToString
        TextBox55.Text = imz(13, 0).ToString
        TextBox56.Text = imz(13, 2).ToString
        TextBox57.Text = imz(14, 1).ToString
        TextBox58.Text = imz(14, 0).ToString
        TextBox59.Text = imz(14, 2).ToString
        TextBox60.Text = imz(15, 1).ToString
        TextBox61.Text = imz(15, 0).ToString
        TextBox62.Text = imz(15, 2).ToString

        For i = 1 To SystemZahl
            A0er(i) = 0
            A1er(i) = 0
            A2er(i) = 0
        Next

        ' The minimum and maximum start at opposite extremes so the first row sets both. With no
        ' rows at all, 16 and 0 are what gets displayed.
        Anzahl0min = 16 : Anzahl1min = 16 : Anzahl2min = 16 ' Min vor der Schleife auf 16
        Anzahl0max = 0 : Anzahl1max = 0 : Anzahl2max = 0    ' Max vor der Schleife auf 0
        For RT = 1 To AnzahlReihen
            ' Per-row tallies and streaks restart for each row. The streak maxima are not reset
            ' here, so they carry across all rows.
            Anzahl1 = 0 : Anzahl0 = 0 : Anzahl2 = 0
            ATipp1er = 0 : ATipp0er = 0 : ATipp2er = 0
            For i = 1 To SystemZahl
                If Tippreihen(RT, i) = 0 Then A0er(i) += 1    ' Einzelsträne erstellen
                If Tippreihen(RT, i) = 1 Then A1er(i) += 1
                If Tippreihen(RT, i) = 2 Then A2er(i) += 1
                If Tippreihen(RT, i) = 0 Then Anzahl0 += 1    ' Tippreihenbestand erstellen
                If Tippreihen(RT, i) = 1 Then Anzahl1 += 1
                If Tippreihen(RT, i) = 2 Then Anzahl2 += 1
            Next

            ' Walks adjacent pairs (j-1, j): an equal pair extends that value's streak, and a pair
            ' that leaves the value resets it. Example for the row 1 1 1 0 2 2: the 1-streak
            ' reaches 2 at j = 3 and resets at j = 4, then the 2-streak reaches 1 at j = 6.
            ' ATipp1max becomes 2 and ATipp2max becomes 1.
            For j = 2 To SystemZahl
                If Tippreihen(RT, j - 1) = 0 And Tippreihen(RT, j) = 0 Then ATipp0er += 1
                If Tippreihen(RT, j - 1) = 1 And Tippreihen(RT, j) = 1 Then ATipp1er += 1
                If Tippreihen(RT, j - 1) = 2 And Tippreihen(RT, j) = 2 Then ATipp2er += 1
                If Tippreihen(RT, j - 1) = 0 And Tippreihen(RT, j) <> 0 Then ATipp0er = 0
                If Tippreihen(RT, j - 1) = 1 And Tippreihen(RT, j) <> 1 Then ATipp1er = 0
                If Tippreihen(RT, j - 1) = 2 And Tippreihen(RT, j) <> 2 Then ATipp2er = 0
                If ATipp0er > ATipp0max Then ATipp0max = ATipp0er
                If ATipp1er > ATipp1max Then ATipp1max = ATipp1er
                If ATipp2er > ATipp2max Then ATipp2max = ATipp2er
            Next
            ' Row tallies fold into the overall range. For example, rows with 5, 3 and 7 zeros
            ' give Anzahl0min = 3 and Anzahl0max = 7.
            If Anzahl0 < Anzahl0min Then Anzahl0min = Anzahl0
            If Anzahl1 < Anzahl1min Then Anzahl1min = Anzahl1
            If Anzahl2 < Anzahl2min Then Anzahl2min = Anzahl2
            If Anzahl0 > Anzahl0max Then Anzahl0max = Anzahl0
            If Anzahl1 > Anzahl1max Then Anzahl1max = Anzahl1
            If Anzahl2 > Anzahl2max Then Anzahl2max = Anzahl2

        Next

        ' Classifies each position by how many of the three values appear in its column. Example:
        ' counts 3, 2 and 0 for values 1, 0 and 2 make it a two-way position. A position with all
        ' counts at 0 is counted in none of the three totals.
        ABank = 0 : AZweiwege = 0 : ADreiwege = 0
        For i = 1 To SystemZahl ' Analyse Ausschnittzahlen
            If imz(i, 1) > 0 And imz(i, 0) > 0 And imz(i, 2) > 0 Then ADreiwege += 1
            If imz(i, 1) > 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then AZweiwege += 1
            If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then AZweiwege += 1
            If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) > 0 Then AZweiwege += 1
            If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) = 0 Then ABank += 1
            If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then ABank += 1
            If imz(i, 1) = 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then ABank += 1
        Next

        TextBox16.Text = ABank.ToString
        TextBox63.Text = AZweiwege.ToString
        TextBox64.Text = ADreiwege.ToString
        ' The row-count ranges are shown value 1 first, then 0, then 2, matching the layout of the
        ' per-position boxes.
        TextBox65.Text = Anzahl1min.ToString
        TextBox66.Text = Anzahl1max.ToString
        TextBox67.Text = Anzahl0min.ToString
        TextBox68.Text = Anzahl0max.ToString
        TextBox69.Text = Anzahl2min.ToString
        TextBox70.Text = Anzahl2max.ToString
        ' A maximum of n equal pairs is a run of n+1 equal values, so ATipp1max = 2 shows 3. When
        ' no two neighbours were ever equal, 0 is shown instead of 1.
        If ATipp1max <> 0 Then TextBox73.Text = (ATipp1max + 1).ToString Else TextBox73.Text = 0
        If ATipp0max <> 0 Then TextBox72.Text = (ATipp0max + 1).ToString Else TextBox72.Text = 0
        If ATipp2max <> 0 Then TextBox71.Text = (ATipp2max + 1).ToString Else TextBox71.Text = 0


    End Sub


    ''' <summary>
    ''' Recomputes everything from the current Tippreihen contents with the same steps as the Load
    ''' handler. It can therefore be clicked repeatedly after the rows change.
    ''' </summary>
    Private Sub aktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisieren.Click
        Dim RT, i, j As Integer
        Dim T As String

        Formularoptik()

        ' The list and the tallies are cleared so that the new counts replace the previous click's
        ' results instead of adding to them.
        ListBox1.Items.Clear()
        imz(1, 1) = 0 : imz(1, 0) = 0 : imz(1, 2) = 0
        imz(2, 1) = 0 : imz(2, 0) = 0 : imz(2, 2) = 0
        imz(3, 1) = 0 : imz(3, 0) = 0 : imz(3, 2) = 0
        imz(4, 1) = 0 : imz(4, 0) = 0 : imz(4, 2) = 0
        imz(5, 1) = 0 : imz(5, 0) = 0 : imz(5, 2) = 0
        imz(6, 1) = 0 : imz(6, 0) = 0 : imz(6, 2) = 0
        imz(7, 1) = 0 : imz(7, 0) = 0 : imz(7, 2) = 0
        imz(8, 1) = 0 : imz(8, 0) = 0 : imz(8, 2) = 0
        imz(9, 1) = 0 : imz(9, 0) = 0 : imz(9, 2) = 0
        imz(10, 1) = 0 : imz(10, 0) = 0 : imz(10, 2) = 0
        imz(11, 1) = 0 : imz(11, 0) = 0 : imz(11, 2) = 0
        imz(12, 1) = 0 : imz(12, 0) = 0 : imz(12, 2) = 0
        imz(13, 1) = 0 : imz(13, 0) = 0 : imz(13, 2) = 0
        imz(14, 1) = 0 : imz(14, 0) = 0 : imz(14, 2) = 0
        imz(15, 1) = 0 : imz(15, 0) = 0 : imz(15, 2) = 0

        ' Clears the byte tally for the active positions only, indices 1 to SystemZahl for each
        ' value.
        For i = 1 To SystemZahl
            im(i, 1) = 0 : im(i, 0) = 0 : im(i, 2) = 0
        Next

        ' Same first pass as in Load: per-position value tallies, with the first rows below
        ' Boxgrenze copied into the list.
        For RT = 1 To AnzahlReihen
            For i = 1 To SystemZahl
                If Tippreihen(RT, i) = 1 Then imz(i, 1) += 1
                If Tippreihen(RT, i) = 0 Then imz(i, 0) += 1
                If Tippreihen(RT, i) = 2 Then imz(i, 2) += 1
            Next

            If Boxgrenze > RT Then
                T = ""
                For i = 1 To SystemZahl
                    T = T & Tippreihen(RT, i).ToString & " "
                Next
                ListBox1.Items.Add(T)
            End If
        Next


        ' Writes the row total and the per-position tallies, three boxes per position in the order
        ' 1, 0, 2.
        TextBox17.Text = AnzahlReihen
        TextBox18.Text = imz(1, 1).ToString
        TextBox19.Text = imz(1, 0).ToString
        TextBox20.Text = imz(1, 2).ToString
        TextBox21.Text = imz(2, 1).ToString
        TextBox22.Text = imz(2, 0).ToString
        TextBox23.Text = imz(2, 2).ToString
        TextBox24.Text = imz(3, 1).ToString
        TextBox25.Text = imz(3, 0).ToString
        TextBox26.Text = imz(3, 2).ToString
        TextBox27.Text = imz(4, 1).ToString
        TextBox28.Text = imz(4, 0).ToString
        TextBox29.Text = imz(4, 2).ToString
        TextBox30.Text = imz(5, 1).ToString
        TextBox31.Text = imz(5, 0).ToString
        TextBox32.Text = imz(5, 2).ToString
        TextBox33.Text = imz(6, 1).ToString
        TextBox34.Text = imz(6, 0).ToString
        TextBox35.Text = imz(6, 2).ToString
        TextBox36.Text = imz(7, 1).ToString
        TextBox37.Text = imz(7, 0).ToString
        TextBox38.Text = imz(7, 2).ToString
        TextBox39.Text = imz(8, 1).ToString
        TextBox40.Text = imz(8, 0).ToString
        TextBox41.Text = imz(8, 2).ToString
        TextBox42.Text = imz(9, 1).ToString
        TextBox43.Text = imz(9, 0).ToString
        TextBox44.Text = imz(9, 2).ToString
        TextBox45.Text = imz(10, 1).ToString
        TextBox46.Text = imz(10, 0).ToString
        TextBox47.Text = imz(10, 2).ToString
        TextBox48.Text = imz(11, 1).ToString
        TextBox49.Text = imz(11, 0).ToString
        TextBox50.Text = imz(11, 2).ToString
        TextBox51.Text = imz(12, 1).ToString
        TextBox52.Text = imz(12, 0).ToString
        TextBox53.Text = imz(12, 2).ToString
        TextBox54.Text = imz(13, 1).ToString
        TextBox55.Text = imz(13, 0).ToString
        TextBox56.Text = imz(13, 2).ToString
        TextBox57.Text = imz(14, 1).ToString
        TextBox58.Text = imz(14, 0).ToString
        TextBox59.Text = imz(14, 2).ToString
        TextBox60.Text = imz(15, 1).ToString
        TextBox61.Text = imz(15, 0).ToString
        TextBox62.Text = imz(15, 2).ToString

        ' Resets the per-position counts for the active positions before the second pass adds to
        ' them.
        For i = 1 To SystemZahl
            A0er(i) = 0
            A1er(i) = 0
            A2er(i) = 0
        Next

        Anzahl0min = 16 : Anzahl1min = 16 : Anzahl2min = 16 ' Min vor der Schleife auf 16
        Anzahl0max = 0 : Anzahl1max = 0 : Anzahl2max = 0    ' Max vor der Schleife auf 0
        ' The streak maxima are reset here as well as the ranges, so each click measures runs in
        ' the current rows only.
        ATipp1max = 0 : ATipp0max = 0 : ATipp2max = 0

        ' Second pass over all rows: per-row tallies, per-position counts and streaks, using the
        ' same pair logic as in Load.
        For RT = 1 To AnzahlReihen
            Anzahl1 = 0 : Anzahl0 = 0 : Anzahl2 = 0
            ATipp1er = 0 : ATipp0er = 0 : ATipp2er = 0
            For i = 1 To SystemZahl
                If Tippreihen(RT, i) = 0 Then A0er(i) += 1    ' Einzelsträne erstellen
                If Tippreihen(RT, i) = 1 Then A1er(i) += 1
                If Tippreihen(RT, i) = 2 Then A2er(i) += 1
                If Tippreihen(RT, i) = 0 Then Anzahl0 += 1    ' Tippreihenbestand erstellen
                If Tippreihen(RT, i) = 1 Then Anzahl1 += 1
                If Tippreihen(RT, i) = 2 Then Anzahl2 += 1
            Next

            ' Each adjacent pair either extends or breaks the streak of the left value. For 0 0 0
            ' 1 the 0-streak reaches 2 and then resets, so ATipp0max = 2.
            For j = 2 To SystemZahl
                If Tippreihen(RT, j - 1) = 0 And Tippreihen(RT, j) = 0 Then ATipp0er += 1
                If Tippreihen(RT, j - 1) = 1 And Tippreihen(RT, j) = 1 Then ATipp1er += 1
                If Tippreihen(RT, j - 1) = 2 And Tippreihen(RT, j) = 2 Then ATipp2er += 1
                If Tippreihen(RT, j - 1) = 0 And Tippreihen(RT, j) <> 0 Then ATipp0er = 0
                If Tippreihen(RT, j - 1) = 1 And Tippreihen(RT, j) <> 1 Then ATipp1er = 0
                If Tippreihen(RT, j - 1) = 2 And Tippreihen(RT, j) <> 2 Then ATipp2er = 0
                If ATipp0er > ATipp0max Then ATipp0max = ATipp0er
                If ATipp1er > ATipp1max Then ATipp1max = ATipp1er
                If ATipp2er > ATipp2max Then ATipp2max = ATipp2er
            Next
            ' Folds this row's tallies into the overall minimum and maximum per value.
            If Anzahl0 < Anzahl0min Then Anzahl0min = Anzahl0
            If Anzahl1 < Anzahl1min Then Anzahl1min = Anzahl1
            If Anzahl2 < Anzahl2min Then Anzahl2min = Anzahl2
            If Anzahl0 > Anzahl0max Then Anzahl0max = Anzahl0
            If Anzahl1 > Anzahl1max Then Anzahl1max = Anzahl1
            If Anzahl2 > Anzahl2max Then Anzahl2max = Anzahl2
        Next

        ' Counts one-, two- and three-value positions from the fresh imz tallies. The three totals
        ' are reset first so a refresh does not add to the old ones.
        ABank = 0 : AZweiwege = 0 : ADreiwege = 0
        For i = 1 To SystemZahl ' Analyse Ausschnittzahlen
            If imz(i, 1) > 0 And imz(i, 0) > 0 And imz(i, 2) > 0 Then ADreiwege += 1
            If imz(i, 1) > 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then AZweiwege += 1
            If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then AZweiwege += 1
            If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) > 0 Then AZweiwege += 1
            If imz(i, 1) > 0 And imz(i, 0) = 0 And imz(i, 2) = 0 Then ABank += 1
            If imz(i, 1) = 0 And imz(i, 0) > 0 And imz(i, 2) = 0 Then ABank += 1
            If imz(i, 1) = 0 And imz(i, 0) = 0 And imz(i, 2) > 0 Then ABank += 1
        Next

        TextBox16.Text = ABank.ToString
        TextBox63.Text = AZweiwege.ToString
        TextBox64.Text = ADreiwege.ToString
        TextBox65.Text = Anzahl1min.ToString
        TextBox66.Text = Anzahl1max.ToString
        TextBox67.Text = Anzahl0min.ToString
        TextBox68.Text = Anzahl0max.ToString
        TextBox69.Text = Anzahl2min.ToString
        TextBox70.Text = Anzahl2max.ToString
        ' Pair maxima are turned into run lengths by adding one. A maximum of 0 is shown as 0.
        If ATipp1max <> 0 Then TextBox73.Text = (ATipp1max + 1).ToString Else TextBox73.Text = 0
        If ATipp0max <> 0 Then TextBox72.Text = (ATipp0max + 1).ToString Else TextBox72.Text = 0
        If ATipp2max <> 0 Then TextBox71.Text = (ATipp2max + 1).ToString Else TextBox71.Text = 0
    End Sub

    ''' <summary>
    ''' Builds the report path from GetPath() and a fixed file name and has DatenToHtml write the
    ''' page. It passes AnzahlHTMLReihen and 6 as the last arguments. The finished file is then
    ''' shown with Help.ShowHelp, so the write must complete before the page is opened.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim HTMLDateiname As String

        HTMLDateiname = GetPath() + "Garantietabelle.htm"
        DatenToHtml(HTMLDateiname, "Report", "Report von Mivovel V10", AnzahlHTMLReihen, 6)
        Help.ShowHelp(Me, HTMLDateiname)
    End Sub
End Class
