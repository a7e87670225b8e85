Partial Public Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A click marks the pattern box (red, flag set) or clears it again; Tag is the flag's index.
    ''' </summary>
    Private Sub TB_Click(sender As Object, e As EventArgs) Handles TB1.Click, TB2.Click, TB3.Click, TB4.Click, TB5.Click, TB6.Click, TB7.Click, TB8.Click, TB9.Click, TB10.Click, TB11.Click, TB12.Click, TB13.Click, TB14.Click, TB15.Click, TB16.Click, TB17.Click, TB18.Click, TB19.Click, TB20.Click, TB21.Click, TB22.Click, TB23.Click, TB24.Click, TB25.Click, TB26.Click, TB27.Click, TB28.Click, TB29.Click, TB30.Click, TB31.Click, TB32.Click, TB33.Click, TB34.Click, TB35.Click, TB36.Click, TB37.Click, TB38.Click, TB39.Click, TB40.Click, TB41.Click, TB42.Click, TB43.Click, TB44.Click, TB45.Click, TB46.Click, TB47.Click, TB48.Click, TB49.Click, TB50.Click, TB51.Click, TB52.Click, TB53.Click, TB54.Click, TB55.Click, TB56.Click, TB57.Click, TB58.Click, TB59.Click, TB60.Click, TB61.Click, TB62.Click, TB63.Click, TB64.Click, TB65.Click, TB66.Click, TB67.Click, TB68.Click, TB69.Click, TB70.Click, TB71.Click, TB72.Click, TB73.Click, TB74.Click, TB75.Click, TB76.Click, TB77.Click, TB78.Click, TB79.Click, TB80.Click, TB81.Click, TB82.Click, TB83.Click, TB84.Click, TB85.Click, TB86.Click, TB87.Click, TB88.Click, TB89.Click, TB90.Click, TB91.Click, TB92.Click, TB93.Click, TB94.Click, TB95.Click, TB96.Click, TB97.Click, TB98.Click, TB99.Click, TB100.Click, TB101.Click, TB102.Click, TB103.Click, TB104.Click, TB105.Click, TB106.Click, TB107.Click, TB108.Click, TB109.Click, TB110.Click, TB111.Click, TB112.Click, TB113.Click, TB114.Click, TB115.Click, TB116.Click, TB117.Click, TB118.Click, TB119.Click, TB120.Click, TB121.Click, TB122.Click, TB123.Click, TB124.Click, TB125.Click, TB126.Click, TB127.Click, TB128.Click, TB129.Click, TB130.Click, TB131.Click, TB132.Click, TB133.Click, TB134.Click, TB135.Click, TB136.Click, TB137.Click, TB138.Click, TB139.Click, TB140.Click, TB141.Click, TB142.Click, TB143.Click, TB144.Click, TB145.Click, TB146.Click, TB147.Click, TB148.Click, TB149.Click, TB150.Click, TB151.Click, TB152.Click, TB153.Click, TB154.Click, TB155.Click, TB156.Click, TB157.Click, TB158.Click, TB159.Click, TB160.Click, TB161.Click, TB162.Click, TB163.Click, TB164.Click, TB165.Click, TB166.Click, TB167.Click, TB168.Click, TB169.Click, TB170.Click, TB171.Click
        ' Tag is converted late-bound to Integer. Every box's Tag must hold a number that is a
        ' valid index into TB, or the conversion or the array access fails.
        Dim x As Integer = sender.tag

        ' The ElseIf takes the True case, so each click flips the flag exactly once: red means
        ' set, LightGreen means cleared.
        If TB(x) = False Then
            sender.BackColor = Color.Red
            TB(x) = True
        ElseIf TB(x) = True Then
            sender.BackColor = Color.LightGreen
            TB(x) = False
        End If
    End Sub

    ''' <summary>
    ''' This is the same toggle for the second grid. Its boxes TB2_109 to TB2_171 keep their flags
    ''' in TB2_ instead of TB.
    ''' </summary>
    Private Sub TB2_Click(sender As Object, e As EventArgs) Handles TB2_109.Click, TB2_110.Click, TB2_111.Click, TB2_112.Click, TB2_113.Click, TB2_114.Click, TB2_115.Click, TB2_116.Click, TB2_117.Click, TB2_118.Click, TB2_119.Click, TB2_120.Click, TB2_121.Click, TB2_122.Click, TB2_123.Click, TB2_124.Click, TB2_125.Click, TB2_126.Click, TB2_127.Click, TB2_128.Click, TB2_129.Click, TB2_130.Click, TB2_131.Click, TB2_132.Click, TB2_133.Click, TB2_134.Click, TB2_135.Click, TB2_136.Click, TB2_137.Click, TB2_138.Click, TB2_139.Click, TB2_140.Click, TB2_141.Click, TB2_142.Click, TB2_143.Click, TB2_144.Click, TB2_145.Click, TB2_146.Click, TB2_147.Click, TB2_148.Click, TB2_149.Click, TB2_150.Click, TB2_151.Click, TB2_152.Click, TB2_153.Click, TB2_154.Click, TB2_155.Click, TB2_156.Click, TB2_157.Click, TB2_158.Click, TB2_159.Click, TB2_160.Click, TB2_161.Click, TB2_162.Click, TB2_163.Click, TB2_164.Click, TB2_165.Click, TB2_166.Click, TB2_167.Click, TB2_168.Click, TB2_169.Click, TB2_170.Click, TB2_171.Click
        Dim x As Integer = sender.tag

        If TB2_(x) = False Then
            sender.BackColor = Color.Red
            TB2_(x) = True
        ElseIf TB2_(x) = True Then
            sender.BackColor = Color.LightGreen
            TB2_(x) = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the ranges, the ticks and the marked patterns one value per line; the Load below
    ''' reads them back in the same order.
    ''' </summary>
    Private Sub Einstellungen_speichern_Click(sender As Object, e As EventArgs) Handles Button100.Click, Button8.Click, Button2_8.Click
        Try
            ' CreateDirectory does nothing when the folder already exists, so it is safe to call
            ' before every save.
            IO.Directory.CreateDirectory(OrtEigeneDateien + "Daten")
            ' Opening the writer on a path replaces any earlier file.
            Dim sw As New IO.StreamWriter(OrtEigeneDateien + "Daten\3er_Block_Summe.txt")
            ' The file has 290 lines in this order: 32 numbers, 11 numbers from the second tab (3
            ' to 13), 13 ticks, 171 TB flags and 63 TB2_ flags. The Load reads them in the same
            ' order, so adding a control means changing both sides.
            For i = 1 To 32
                sw.WriteLine(CType(FindControl("NumericUpDown" + i.ToString, Me), NumericUpDown).Value.ToString)
            Next
            For i = 3 To 13
                sw.WriteLine(CType(FindControl("NumericUpDown2_" + i.ToString, Me), NumericUpDown).Value.ToString)
            Next
            For i = 1 To 13
                sw.WriteLine(CType(FindControl("CheckBox" + i.ToString, Me), CheckBox).Checked.ToString)
            Next
            For i = 1 To 171
                ' Each flag is looked up by box i's Tag, not by i. Lines follow the box names,
                ' while the array index follows the Tags.
                sw.WriteLine(TB(FindControl("TB" + i.ToString, Me).Tag).ToString)
            Next
            For i = 109 To 171
                sw.WriteLine(TB2_(FindControl("TB2_" + i.ToString, Me).Tag).ToString)
            Next
            sw.Close()
        Catch ex As Exception
            ' ex.ToString shows the exception type, message and stack trace.
            MsgBox("Es ist ein Fehler aufgetreten:" + ex.ToString)
        End Try
    End Sub

    Private Sub D_3er_Block_Summe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Fil As String = OrtEigeneDateien + "Daten\3er_Block_Summe.txt"
        ' Without a file, every control keeps its designer value and the flags keep their current
        ' state; the marks are still shown below.
        If IO.File.Exists(Fil) = True Then
            Dim sr As New IO.StreamReader(Fil)
            Dim Feld As Control
            ' Any line that fails to convert, or a value outside a field's Minimum to Maximum,
            ' ends the reading there with no message. Fields read before it keep the new values;
            ' the rest keep their old ones.
            Try
                For i = 1 To 32
                    CType(FindControl("NumericUpDown" + i.ToString, Me), NumericUpDown).Value = sr.ReadLine
                Next
                For i = 3 To 13
                    CType(FindControl("NumericUpDown2_" + i.ToString, Me), NumericUpDown).Value = sr.ReadLine
                Next
                For i = 1 To 13
                    ' A line reading "True" or "False", as Checked.ToString writes it, converts to
                    ' the Boolean.
                    CType(FindControl("CheckBox" + i.ToString, Me), CheckBox).Checked = sr.ReadLine
                Next
                For i = 1 To 171
                    Feld = FindControl("TB" + i.ToString, Me)
                    ' Feld.Tag is an Object and becomes the array index through late binding,
                    ' matching how the save indexes TB.
                    TB(Feld.Tag) = sr.ReadLine
                Next
                For i = 109 To 171
                    Feld = FindControl("TB2_" + i.ToString, Me)
                    TB2_(Feld.Tag) = sr.ReadLine
                Next
            Catch ex As Exception
            End Try
            ' The reader is closed after the Try, so it is also closed when reading stopped early.
            sr.Close()
        End If
        ' This runs whether or not a file existed, and only after all flags have been read.
        Markierungen_zeigen(Me, 1)
    End Sub

    ''' <summary>
    ''' Applies only the Einzelpositionen tab: each row's position sums must lie in the six ranges,
    ''' and the 1+0, 1+2 and 0+2 sums added up over all kept rows must stay within NumericUpDown23,
    ''' 29 and 31 (Gesamt System); a row that would pass one of these is left out, the next is tried.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' s10, s12 and s02 are running totals over the rows kept so far, and h counts the kept
        ' rows. All of them start at 0 on each click.
        Dim a, g, h, s10, s12, s02 As Integer
        ' a1 is indexed by the tip (0, 1 or 2) and collects the sum of the match positions that
        ' carry that tip.
        Dim a1(2) As Integer
        Dim ztextsum As String
        Cursor.Current = Cursors.WaitCursor
        ListBox2.Items.Clear()

        For a = 1 To AnzahlReihen
            ' The three sums are reset for every row.
            a1(0) = 0
            a1(1) = 0
            a1(2) = 0
            For g = 1 To SystemZahl
                ' Every tip must be 0, 1 or 2, or the index is out of range. Example with
                ' SystemZahl 4 and tips 1 0 2 1: a1(1) = 1+4 = 5, a1(0) = 2, a1(2) = 3.
                a1(Tippreihen(a, g)) += g
            Next

            ' All bounds are inclusive. And evaluates every condition, not just up to the first
            ' false one. Example for the running limit: with NumericUpDown23 = 100 and s10 = 95, a
            ' row whose 1+0 sum is 8 gives 103 and is skipped, but a later row with 5 gives 100
            ' and is kept.
            If a1(1) >= NumericUpDown14.Value And a1(1) <= NumericUpDown15.Value And
               a1(0) >= NumericUpDown16.Value And a1(0) <= NumericUpDown17.Value And
               a1(2) >= NumericUpDown18.Value And a1(2) <= NumericUpDown19.Value And
               a1(1) + a1(0) >= NumericUpDown20.Value And a1(1) + a1(0) <= NumericUpDown21.Value And
               a1(1) + a1(2) >= NumericUpDown24.Value And a1(1) + a1(2) <= NumericUpDown25.Value And
               a1(0) + a1(2) >= NumericUpDown26.Value And a1(0) + a1(2) <= NumericUpDown27.Value And
               s10 + a1(1) + a1(0) <= NumericUpDown23.Value And
               s12 + a1(1) + a1(2) <= NumericUpDown29.Value And
               s02 + a1(0) + a1(2) <= NumericUpDown31.Value Then

                ' The totals grow only for kept rows, so the limits apply to the output set.
                s10 += a1(1) + a1(0)
                s12 += a1(1) + a1(2)
                s02 += a1(0) + a1(2)
                h += 1
                ' All 15 columns are copied whatever SystemZahl is, so both arrays need at least
                ' 15 columns.
                For g = 1 To 15
                    Tippreihen2(h, g) = Tippreihen(a, g)
                Next

                'Anzeige
                If h <= Boxgrenze Then
                    ' Only the first Boxgrenze kept rows are listed, but every kept row is still
                    ' copied and counted.
                    ztextsum = ""
                    For g = 1 To SystemZahl
                        ' Each tip is followed by a space, so tips 1 0 2 give "1 0 2 ".
                        ztextsum = ztextsum & Tippreihen2(h, g).ToString & " "
                    Next
                    ListBox2.Items.Add(ztextsum)
                End If
            End If
        Next
        ' AnzahlReihen2 tells later steps how many rows at the start of Tippreihen2 are valid.
        AnzahlReihen2 = h
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString
        Cursor.Current = Cursors.Default

        'registriert auf 5 Tipps progammierung
        If registriert_CB(4) = False Then
            ' The count box still shows h, but AnzahlReihen2 is set to 0, so later steps see no
            ' rows while TextBox353 is shown.
            AnzahlReihen2 = 0
            TextBox353.Visible = True
        End If
    End Sub

End Class
