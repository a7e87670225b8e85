Partial Public Class Zweier_Block_Summe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The matches of the seven grid rows of each block, as the row buttons name them ("1-3 ->>"
    ''' is the pair 1 and 3); 0 marks a single-match row.
    ''' </summary>
    Private ReadOnly Block1(,) As Integer = {{1, 3}, {2, 4}, {5, 7}, {6, 8}, {9, 11}, {10, 12}, {13, 0}}
    Private ReadOnly Block2(,) As Integer = {{1, 0}, {2, 4}, {3, 5}, {6, 8}, {7, 9}, {10, 12}, {11, 13}}

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Berechnen(Me, Block1, Block2)
    End Sub

    Private Sub Zweier_Block_Summe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Markierungen_zeigen(Me, 109)
    End Sub

    ''' <summary>
    ''' The filter of both 2er block forms (the Kylau form pairs other matches): a row is kept when
    ''' each block's sum lies in its range and differs from the ticked "Summe aussondern" values, and
    ''' no red field shows its pattern. The two forms name their controls alike.
    ''' </summary>
    Friend Shared Sub Berechnen(Fenster As Form, Block1(,) As Integer, Block2(,) As Integer)
        Dim Zahl = Function(Name As String) CType(FindControl(Name, Fenster), NumericUpDown).Value
        Dim Haken = Function(Name As String) CType(FindControl(Name, Fenster), CheckBox).Checked
        Dim ListBox2 = CType(FindControl("ListBox2", Fenster), ListBox)
        Dim von1 = Zahl("NumericUpDown1"), bis1 = Zahl("NumericUpDown2"), aus1 = Zahl("NumericUpDown3"), aus2 = Zahl("NumericUpDown4")
        Dim von2 = Zahl("NumericUpDown2_3"), bis2 = Zahl("NumericUpDown2_4"), aus3 = Zahl("NumericUpDown5"), aus4 = Zahl("NumericUpDown6")
        Dim mit1 = Haken("CheckBox1"), mit2 = Haken("CheckBox2"), mit3 = Haken("CheckBox3"), mit4 = Haken("CheckBox4")
        Dim a, g, h, k, z0, z1 As Integer
        Dim ztextsum As String
        Cursor.Current = Cursors.WaitCursor
        ListBox2.Items.Clear()

        For a = 1 To AnzahlReihen
            k = 0

            'linker Block
            z0 = 0
            z1 = Blocksumme(a, Block1, TB, z0)
            If z1 < von1 Or z1 > bis1 Then
                k = k + 1
            End If
            If mit1 And z1 = aus1 Then
                k = k + 1
            End If
            If mit2 And z1 = aus2 Then
                k = k + 1
            End If

            'rechter Block
            z1 = Blocksumme(a, Block2, TB2_, z0)
            If z1 < von2 Or z1 > bis2 Then
                k = k + 1
            End If
            If mit3 And z1 = aus3 Then
                k = k + 1
            End If
            If mit4 And z1 = aus4 Then
                k = k + 1
            End If

            ' A pattern marked red in either grid rejects the row.
            If z0 > 0 Then
                k = k + 1
            End If

            If k = 0 Then
                h += 1
                For g = 1 To 15
                    Tippreihen2(h, g) = Tippreihen(a, g)
                Next

                'Anzeige
                If h <= Boxgrenze Then
                    ztextsum = ""
                    For g = 1 To SystemZahl
                        ztextsum = ztextsum & Tippreihen2(h, g).ToString & " "
                    Next
                    ListBox2.Items.Add(ztextsum)
                End If
            End If
        Next
        AnzahlReihen2 = h
        FindControl("TBAnzahlReihen2", Fenster).Text = AnzahlReihen2.ToString
        Cursor.Current = Cursors.Default

        If registriert_CB(4) = False Then
            AnzahlReihen2 = 0
            FindControl("TextBox353", Fenster).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sum over the seven grid rows of the code each row's tips have in row a of Tippreihen: a pair
    ''' scores 1 to 9 in the order 11, 10, 12, 01, 00, 02, 21, 20, 22, a single match 1 to 3 in the
    ''' order 1, 0, 2. Grid row n (0 to 6) holds the flags Marken(500 + 10*n + 1 .. 9), the Tags
    ''' 501 to 569; every flagged field that shows the row's pattern adds 1 to z0. Also used by the
    ''' Kylau form.
    ''' </summary>
    Friend Shared Function Blocksumme(a As Integer, Spiele(,) As Integer, Marken() As Boolean, ByRef z0 As Integer) As Integer
        ' Rang gives the position of a tip in the order 1, 0, 2.
        Dim Rang() As Integer = {1, 0, 2}
        Dim n, r1, k1, f, Code, Summe As Integer
        For n = 0 To 6
            k1 = 500 + 10 * n
            r1 = Rang(Tippreihen(a, Spiele(n, 0)))
            If Spiele(n, 1) = 0 Then
                ' The single-match row shows each tip three times: 1 1 1 0 0 0 2 2 2.
                Summe += r1 + 1
                For f = 1 To 3
                    If Marken(k1 + 3 * r1 + f) = True Then z0 += 1
                Next
            Else
                Code = 3 * r1 + Rang(Tippreihen(a, Spiele(n, 1))) + 1
                Summe += Code
                If Marken(k1 + Code) = True Then z0 += 1
            End If
        Next
        Return Summe
    End Function

End Class
