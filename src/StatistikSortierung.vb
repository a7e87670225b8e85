''' <summary>
''' Shows the rows of the shared array Statistik13D, one per draw from 1 to AnzahlZiehungen13D, in
''' ListView1 and lets the user re-sort them. Each builder puts a text key in the first column, then
''' columns 1 to 26 of the row as sub-items, and shades every second inserted row pale green. The
''' load handler keys rows by a padded running number. Button2, Button4, Button5 and Button6 rebuild
''' the list keyed by column 20, column 4, column 19 or a tally of columns 5 to 17. Button3 and
''' Button1 only switch the ListView sort order, which compares the key text as strings, so keys are
''' zero-padded to make text order follow numeric order.
''' </summary>
Public Class StatistikSortierung

    ''' <summary>
    ''' Builds the default view keyed by row position. Nr2 counts the rows, and nummer cycles 1, 2,
    ''' 1, 2 so that every second row is shaded.
    ''' </summary>
    Private Sub StatistikSortierung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, nummer, Nr2 As Integer
        TextBox3.Text = AnzahlZiehungen13D.ToString
        ListView1.Items.Clear()

        nummer = 0
        For i = 1 To AnzahlZiehungen13D
            nummer = nummer + 1
            With Me.ListView1
                Nr2 += 1
                Dim List_Nr As String = Nr2.ToString
                ' Pads the running number to three characters. For example, 7 becomes "007" and 42
                ' becomes "042", so a string sort keeps row order up to 999. From 100 on, the
                ' plain text from ToString is kept.
                If Nr2 < 10 Then
                    List_Nr = "00" + Nr2.ToString
                End If
                If Nr2 > 9 And Nr2 < 100 Then
                    List_Nr = "0" + Nr2.ToString
                End If
                Dim lstx As New ListViewItem(List_Nr, 1)
                ' The colour is fixed on the item when it is created, so it stays with that item
                ' when the list is later re-sorted and does not re-alternate.
                If nummer = 2 Then
                    lstx.BackColor = Color.PaleGreen
                End If
                ' All 26 columns of row i follow the key in order, so sub-item k shows column k.
                ' Every builder in this form repeats this same layout.
                lstx.SubItems.Add(Statistik13D(i, 1))
                lstx.SubItems.Add(Statistik13D(i, 2))
                lstx.SubItems.Add(Statistik13D(i, 3))
                lstx.SubItems.Add(Statistik13D(i, 4))
                lstx.SubItems.Add(Statistik13D(i, 5))
                lstx.SubItems.Add(Statistik13D(i, 6))
                lstx.SubItems.Add(Statistik13D(i, 7))
                lstx.SubItems.Add(Statistik13D(i, 8))
                lstx.SubItems.Add(Statistik13D(i, 9))
                lstx.SubItems.Add(Statistik13D(i, 10))
                lstx.SubItems.Add(Statistik13D(i, 11))
                lstx.SubItems.Add(Statistik13D(i, 12))
                lstx.SubItems.Add(Statistik13D(i, 13))
                lstx.SubItems.Add(Statistik13D(i, 14))
                lstx.SubItems.Add(Statistik13D(i, 15))
                lstx.SubItems.Add(Statistik13D(i, 16))
                lstx.SubItems.Add(Statistik13D(i, 17))
                lstx.SubItems.Add(Statistik13D(i, 18))
                lstx.SubItems.Add(Statistik13D(i, 19))
                lstx.SubItems.Add(Statistik13D(i, 20))
                lstx.SubItems.Add(Statistik13D(i, 21))
                lstx.SubItems.Add(Statistik13D(i, 22))
                lstx.SubItems.Add(Statistik13D(i, 23))
                lstx.SubItems.Add(Statistik13D(i, 24))
                lstx.SubItems.Add(Statistik13D(i, 25))
                lstx.SubItems.Add(Statistik13D(i, 26))


                Me.ListView1.Items.Add(lstx)

                ' Resets the cycle after each second row, giving the pattern 1, 2, 1, 2.
                If nummer = 2 Then
                    nummer = 0
                End If
            End With
        Next
        ' The index is AnzahlZiehungen13D - 1, so with no rows it is -1 and the indexer throws.
        ' The form therefore needs at least one row.
        ListView1.Items(AnzahlZiehungen13D - 1).EnsureVisible()        'Scrollbalken runter bewegen
    End Sub

    ''' <summary>
    ''' Only changes the sort mode. The ListView then orders items by their first-column text, and
    ''' items added later by the builders are inserted in that order as well.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ListView1.Sorting = SortOrder.Ascending
    End Sub

    ''' <summary>
    ''' Works like Button3 but in descending order, so with padded keys the highest values come
    ''' first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListView1.Sorting = SortOrder.Descending
    End Sub

    ''' <summary>
    ''' Rebuilds the list keyed by column 20 instead of the running number, so the chosen sort order
    ''' now ranks rows by that column.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, nummer As Integer
        ' Clearing first stops the new rows from being appended to the old ones. If a sort order
        ' is already set, each new item is placed by its new key as it is added.
        ListView1.Items.Clear()

        nummer = 0
        For i = 1 To AnzahlZiehungen13D
            nummer = nummer + 1
            With Me.ListView1
                Dim List_Nr As String = Statistik13D(i, 20)
                ' The prefix loses one zero for each extra decimal digit. Values below 10 get five
                ' zeros, 10 to 99 get four, and so on down to one zero for 10000 to 99999. Values
                ' of 100000 or more keep the unprefixed initial text.
                If Statistik13D(i, 20) < 10 Then
                    List_Nr = "00000" + Statistik13D(i, 20)
                End If
                If Statistik13D(i, 20) > 9 And Statistik13D(i, 20) < 100 Then
                    List_Nr = "0000" + Statistik13D(i, 20)
                End If
                If Statistik13D(i, 20) > 99 And Statistik13D(i, 20) < 1000 Then
                    List_Nr = "000" + Statistik13D(i, 20)
                End If
                If Statistik13D(i, 20) > 999 And Statistik13D(i, 20) < 10000 Then
                    List_Nr = "00" + Statistik13D(i, 20)
                End If
                If Statistik13D(i, 20) > 9999 And Statistik13D(i, 20) < 100000 Then
                    List_Nr = "0" + Statistik13D(i, 20)
                End If
                Dim lstx As New ListViewItem(List_Nr, 1)
                If nummer = 2 Then
                    lstx.BackColor = Color.PaleGreen
                End If
                lstx.SubItems.Add(Statistik13D(i, 1))
                lstx.SubItems.Add(Statistik13D(i, 2))
                lstx.SubItems.Add(Statistik13D(i, 3))
                lstx.SubItems.Add(Statistik13D(i, 4))
                lstx.SubItems.Add(Statistik13D(i, 5))
                lstx.SubItems.Add(Statistik13D(i, 6))
                lstx.SubItems.Add(Statistik13D(i, 7))
                lstx.SubItems.Add(Statistik13D(i, 8))
                lstx.SubItems.Add(Statistik13D(i, 9))
                lstx.SubItems.Add(Statistik13D(i, 10))
                lstx.SubItems.Add(Statistik13D(i, 11))
                lstx.SubItems.Add(Statistik13D(i, 12))
                lstx.SubItems.Add(Statistik13D(i, 13))
                lstx.SubItems.Add(Statistik13D(i, 14))
                lstx.SubItems.Add(Statistik13D(i, 15))
                lstx.SubItems.Add(Statistik13D(i, 16))
                lstx.SubItems.Add(Statistik13D(i, 17))
                lstx.SubItems.Add(Statistik13D(i, 18))
                lstx.SubItems.Add(Statistik13D(i, 19))
                lstx.SubItems.Add(Statistik13D(i, 20))
                lstx.SubItems.Add(Statistik13D(i, 21))
                lstx.SubItems.Add(Statistik13D(i, 22))
                lstx.SubItems.Add(Statistik13D(i, 23))
                lstx.SubItems.Add(Statistik13D(i, 24))
                lstx.SubItems.Add(Statistik13D(i, 25))
                lstx.SubItems.Add(Statistik13D(i, 26))

                Me.ListView1.Items.Add(lstx)
                If nummer = 2 Then
                    nummer = 0
                End If
            End With
        Next
        ' Uses the same last-item scroll as the load handler and has the same need for at least
        ' one row.
        ListView1.Items(AnzahlZiehungen13D - 1).EnsureVisible()        'Scrollbalken runter bewegen

    End Sub

    ''' <summary>
    ''' Rebuilds the list keyed by column 4. The only padding step here adds one leading zero to
    ''' values below 10.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i, nummer As Integer
        ListView1.Items.Clear()

        nummer = 0
        For i = 1 To AnzahlZiehungen13D
            nummer = nummer + 1
            With Me.ListView1
                Dim List_Nr As String = Statistik13D(i, 4)
                If Statistik13D(i, 4) < 10 Then
                    List_Nr = "0" + Statistik13D(i, 4)
                End If

                Dim lstx As New ListViewItem(List_Nr, 1)
                If nummer = 2 Then
                    lstx.BackColor = Color.PaleGreen
                End If
                lstx.SubItems.Add(Statistik13D(i, 1))
                lstx.SubItems.Add(Statistik13D(i, 2))
                lstx.SubItems.Add(Statistik13D(i, 3))
                lstx.SubItems.Add(Statistik13D(i, 4))
                lstx.SubItems.Add(Statistik13D(i, 5))
                lstx.SubItems.Add(Statistik13D(i, 6))
                lstx.SubItems.Add(Statistik13D(i, 7))
                lstx.SubItems.Add(Statistik13D(i, 8))
                lstx.SubItems.Add(Statistik13D(i, 9))
                lstx.SubItems.Add(Statistik13D(i, 10))
                lstx.SubItems.Add(Statistik13D(i, 11))
                lstx.SubItems.Add(Statistik13D(i, 12))
                lstx.SubItems.Add(Statistik13D(i, 13))
                lstx.SubItems.Add(Statistik13D(i, 14))
                lstx.SubItems.Add(Statistik13D(i, 15))
                lstx.SubItems.Add(Statistik13D(i, 16))
                lstx.SubItems.Add(Statistik13D(i, 17))
                lstx.SubItems.Add(Statistik13D(i, 18))
                lstx.SubItems.Add(Statistik13D(i, 19))
                lstx.SubItems.Add(Statistik13D(i, 20))
                lstx.SubItems.Add(Statistik13D(i, 21))
                lstx.SubItems.Add(Statistik13D(i, 22))
                lstx.SubItems.Add(Statistik13D(i, 23))
                lstx.SubItems.Add(Statistik13D(i, 24))
                lstx.SubItems.Add(Statistik13D(i, 25))
                lstx.SubItems.Add(Statistik13D(i, 26))

                Me.ListView1.Items.Add(lstx)
                If nummer = 2 Then
                    nummer = 0
                End If
            End With
        Next
        ListView1.Items(AnzahlZiehungen13D - 1).EnsureVisible()        'Scrollbalken runter bewegen

    End Sub

    ''' <summary>
    ''' Rebuilds the list keyed by column 19, padded in three steps. Values below 10 get three
    ''' zeros, 10 to 99 get two, 100 to 999 get one, and 1000 or more stay unprefixed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i, nummer As Integer
        ListView1.Items.Clear()

        nummer = 0
        For i = 1 To AnzahlZiehungen13D
            nummer = nummer + 1
            With Me.ListView1
                Dim List_Nr As String = Statistik13D(i, 19)
                If Statistik13D(i, 19) < 10 Then
                    List_Nr = "000" + Statistik13D(i, 19)
                End If
                If Statistik13D(i, 19) > 9 And Statistik13D(i, 19) < 100 Then
                    List_Nr = "00" + Statistik13D(i, 19)
                End If
                If Statistik13D(i, 19) > 99 And Statistik13D(i, 19) < 1000 Then
                    List_Nr = "0" + Statistik13D(i, 19)
                End If
                Dim lstx As New ListViewItem(List_Nr, 1)
                If nummer = 2 Then
                    lstx.BackColor = Color.PaleGreen
                End If
                lstx.SubItems.Add(Statistik13D(i, 1))
                lstx.SubItems.Add(Statistik13D(i, 2))
                lstx.SubItems.Add(Statistik13D(i, 3))
                lstx.SubItems.Add(Statistik13D(i, 4))
                lstx.SubItems.Add(Statistik13D(i, 5))
                lstx.SubItems.Add(Statistik13D(i, 6))
                lstx.SubItems.Add(Statistik13D(i, 7))
                lstx.SubItems.Add(Statistik13D(i, 8))
                lstx.SubItems.Add(Statistik13D(i, 9))
                lstx.SubItems.Add(Statistik13D(i, 10))
                lstx.SubItems.Add(Statistik13D(i, 11))
                lstx.SubItems.Add(Statistik13D(i, 12))
                lstx.SubItems.Add(Statistik13D(i, 13))
                lstx.SubItems.Add(Statistik13D(i, 14))
                lstx.SubItems.Add(Statistik13D(i, 15))
                lstx.SubItems.Add(Statistik13D(i, 16))
                lstx.SubItems.Add(Statistik13D(i, 17))
                lstx.SubItems.Add(Statistik13D(i, 18))
                lstx.SubItems.Add(Statistik13D(i, 19))
                lstx.SubItems.Add(Statistik13D(i, 20))
                lstx.SubItems.Add(Statistik13D(i, 21))
                lstx.SubItems.Add(Statistik13D(i, 22))
                lstx.SubItems.Add(Statistik13D(i, 23))
                lstx.SubItems.Add(Statistik13D(i, 24))
                lstx.SubItems.Add(Statistik13D(i, 25))
                lstx.SubItems.Add(Statistik13D(i, 26))

                Me.ListView1.Items.Add(lstx)
                If nummer = 2 Then
                    nummer = 0
                End If
            End With
        Next
        ListView1.Items(AnzahlZiehungen13D - 1).EnsureVisible()        'Scrollbalken runter bewegen

    End Sub

    ''' <summary>
    ''' Rebuilds the list keyed by a tally. For each row it counts how many of the 13 cells in
    ''' columns 5 to 17 hold 0, 1 or 2, then joins the three counts into one text key.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim i, nummer, j As Integer
        Dim MyInt(0 To 2), AnzahlListe(0 To 2) As Integer
        Dim Nummer_List(0 To 2) As String

        ListView1.Items.Clear()

        nummer = 0
        For i = 1 To AnzahlZiehungen13D
            nummer = nummer + 1
            With Me.ListView1
                ' The tally is reset for each row because MyInt is declared once, outside the
                ' loop.
                MyInt(0) = 0
                MyInt(1) = 0
                MyInt(2) = 0
                ' Each cell value is used directly as an index into MyInt, so these cells must
                ' hold 0, 1 or 2. Any other value falls outside the array bounds and throws.
                For j = 5 To 17
                    MyInt(Statistik13D(i, j)) += 1          'addiere eine Null, Eins und Zwei 
                Next j

                Nummer_List(1) = MyInt(1).ToString
                Nummer_List(0) = MyInt(0).ToString
                Nummer_List(2) = MyInt(2).ToString
                ' No count can exceed 13. One leading zero below 10 therefore gives every count
                ' exactly two characters, and the joined key is always six characters long.
                If MyInt(0) < 10 Then               '  runter nach 09 
                    Nummer_List(0) = "0" + MyInt(0).ToString
                End If

                If MyInt(1) < 10 Then               '  außen nach 09 
                    Nummer_List(1) = "0" + MyInt(1).ToString
                End If

                If MyInt(2) < 10 Then               ' rauf nach 09 
                    Nummer_List(2) = "0" + MyInt(2).ToString
                End If

                ' The key lists the count of ones, then zeros, then twos, so a sort ranks rows
                ' first by how many 1s they hold. For example, 6 ones, 4 zeros and 3 twos give
                ' "060403", while 7 ones, 5 zeros and 1 two give "070501", which sorts after it in
                ' ascending order.
                Dim List_Nr As String = Nummer_List(1) + Nummer_List(0) + Nummer_List(2)
                Dim lstx As New ListViewItem(List_Nr, 1)
                If nummer = 2 Then
                    lstx.BackColor = Color.PaleGreen
                End If
                lstx.SubItems.Add(Statistik13D(i, 1))
                lstx.SubItems.Add(Statistik13D(i, 2))
                lstx.SubItems.Add(Statistik13D(i, 3))
                lstx.SubItems.Add(Statistik13D(i, 4))
                lstx.SubItems.Add(Statistik13D(i, 5))
                lstx.SubItems.Add(Statistik13D(i, 6))
                lstx.SubItems.Add(Statistik13D(i, 7))
                lstx.SubItems.Add(Statistik13D(i, 8))
                lstx.SubItems.Add(Statistik13D(i, 9))
                lstx.SubItems.Add(Statistik13D(i, 10))
                lstx.SubItems.Add(Statistik13D(i, 11))
                lstx.SubItems.Add(Statistik13D(i, 12))
                lstx.SubItems.Add(Statistik13D(i, 13))
                lstx.SubItems.Add(Statistik13D(i, 14))
                lstx.SubItems.Add(Statistik13D(i, 15))
                lstx.SubItems.Add(Statistik13D(i, 16))
                lstx.SubItems.Add(Statistik13D(i, 17))
                lstx.SubItems.Add(Statistik13D(i, 18))
                lstx.SubItems.Add(Statistik13D(i, 19))
                lstx.SubItems.Add(Statistik13D(i, 20))
                lstx.SubItems.Add(Statistik13D(i, 21))
                lstx.SubItems.Add(Statistik13D(i, 22))
                lstx.SubItems.Add(Statistik13D(i, 23))
                lstx.SubItems.Add(Statistik13D(i, 24))
                lstx.SubItems.Add(Statistik13D(i, 25))
                lstx.SubItems.Add(Statistik13D(i, 26))

                Me.ListView1.Items.Add(lstx)
                If nummer = 2 Then
                    nummer = 0
                End If
            End With
        Next
        ' Scrolls to the last row, as in the other builders. Because the rows are added in sorted
        ' position while a sort order is set, this last item is the last row in current list
        ' order, not necessarily the last draw.
        ListView1.Items(AnzahlZiehungen13D - 1).EnsureVisible()        'Scrollbalken runter bewegen

    End Sub
 
End Class
