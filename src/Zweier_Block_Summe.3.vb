Partial Public Class Zweier_Block_Summe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The matches of the seven grid rows of each block, as the row buttons name them ("1-3 ->>"
    ''' is the pair 1 and 3); 0 marks a single-match row.
    ''' </summary>
    Private ReadOnly Block1(,) As Integer = {{1, 3}, {2, 4}, {5, 7}, {6, 8}, {9, 11}, {10, 12}, {13, 0}}
    Private ReadOnly Block2(,) As Integer = {{1, 0}, {2, 4}, {3, 5}, {6, 8}, {7, 9}, {10, 12}, {11, 13}}

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim a, g, h, k, z0, z1 As Integer
        Dim ztextsum As String
        Cursor.Current = Cursors.WaitCursor
        ListBox2.Items.Clear()

        For a = 1 To AnzahlReihen
            k = 0

            'linker Block
            z0 = 0
            z1 = Blocksumme(a, Block1, TB, z0)
            If z1 < NumericUpDown1.Value Or z1 > NumericUpDown2.Value Then
                k = k + 1
            End If
            If CheckBox1.Checked = True And z1 = NumericUpDown3.Value Then
                k = k + 1
            End If
            If CheckBox2.Checked = True And z1 = NumericUpDown4.Value Then
                k = k + 1
            End If

            'rechter Block
            z1 = Blocksumme(a, Block2, TB2_, z0)
            If z1 < NumericUpDown2_3.Value Or z1 > NumericUpDown2_4.Value Then
                k = k + 1
            End If
            If CheckBox3.Checked = True And z1 = NumericUpDown5.Value Then
                k = k + 1
            End If
            If CheckBox4.Checked = True And z1 = NumericUpDown6.Value Then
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
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString
        Cursor.Current = Cursors.Default

        If registriert_CB(4) = False Then
            AnzahlReihen2 = 0
            TextBox353.Visible = True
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
