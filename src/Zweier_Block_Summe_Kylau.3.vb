Partial Public Class Zweier_Block_Summe_Kylau
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The matches of the seven grid rows of each block, as the row buttons name them ("2/4 ->>"
    ''' is the pair 2 and 4); 0 marks a single-match row.
    ''' </summary>
    Private ReadOnly Block1(,) As Integer = {{1, 0}, {2, 4}, {3, 5}, {6, 8}, {7, 9}, {10, 12}, {11, 13}}
    Private ReadOnly Block2(,) As Integer = {{1, 3}, {4, 6}, {5, 7}, {8, 10}, {9, 11}, {2, 12}, {13, 0}}

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim a, g, h, k, z0, z1 As Integer
        Dim ztextsum As String
        Cursor.Current = Cursors.WaitCursor
        ListBox2.Items.Clear()

        For a = 1 To AnzahlReihen
            k = 0

            'linker Block
            z0 = 0
            z1 = Zweier_Block_Summe.Blocksumme(a, Block1, TB, z0)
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
            z1 = Zweier_Block_Summe.Blocksumme(a, Block2, TB2_, z0)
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

End Class
