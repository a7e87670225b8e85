' Lets the user rearrange the columns of the shared Tippreihen array and compare per-column
' statistics before and after. On load it counts, for each position, how many rows hold 1, 0 and
' 2, and lists the first rows. Slots T1 to T15 are filled either by a row button or, for T6 to
' T15, also by dropping a Label; each slot takes that label's Text, colour and Tag. Button46 then
' reads the slot Tags as source column numbers, writes the reordered rows into Tippreihen2, lists
' them and recounts. Every one of the fifteen slots should be filled before Button46 runs, since
' each of their Tags is used as an index.
Partial Public Class Verschieben
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Forty-five count boxes in triples per position n: TextBox(18+3(n-1)) shows how many rows
    ''' hold 1 there, the next box shows 0 and the one after shows 2; position 4, for example, uses
    ''' TextBox27, 28 and 29.
    ''' </summary>
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox18 As TextBox
    ''' <summary>
    ''' Shows the row count of Tippreihen as written by the load handler.
    ''' </summary>
    Friend WithEvents TBAnzahlReihen As TextBox
    ''' <summary>
    ''' Lists the original rows of Tippreihen, but only rows 1 to Boxgrenze.
    ''' </summary>
    Friend WithEvents ListBox1 As ListBox
    ''' <summary>
    ''' Shows the row count copied into AnzahlReihen2 by Button46.
    ''' </summary>
    Friend WithEvents TBAnzahlReihen2 As TextBox
    ''' <summary>
    ''' Lists the rearranged rows of Tippreihen2, with the same Boxgrenze limit as ListBox1.
    ''' </summary>
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    ''' <summary>
    ''' Target slots for positions 15 down to 1. Whatever label fills slot n supplies, through its
    ''' Tag, the source column that Button46 copies into column n of Tippreihen2; each fill also
    ''' sets a Fixed3D border on the slot.
    ''' </summary>
    Friend WithEvents T15 As Label
    Friend WithEvents T14 As Label
    Friend WithEvents T13 As Label
    Friend WithEvents T12 As Label
    Friend WithEvents T11 As Label
    Friend WithEvents T10 As Label
    Friend WithEvents T8 As Label
    Friend WithEvents T9 As Label
    Friend WithEvents T7 As Label
    Friend WithEvents T6 As Label
    Friend WithEvents T5 As Label
    Friend WithEvents T3 As Label
    Friend WithEvents T2 As Label
    Friend WithEvents T1 As Label
    Friend WithEvents T4 As Label

    ''' <summary>
    ''' Takes the Label carried by the drag data and copies its Text, BackColor and Tag into slot
    ''' T6, replacing what was there; the Tag then decides the source column for position 6. The
    ''' handler expects the payload to be a Label object. The handlers for T7 to T15 below repeat
    ''' this for their own slots; T1 to T5 have no drop handler here and are filled only through
    ''' their buttons.
    ''' </summary>
    Private Sub T6_DragDrop(sender As Object, e As DragEventArgs) Handles T6.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        ' Only properties are copied and the source label stays where it is, so the same label can
        ' fill several slots, and its column then appears more than once in Tippreihen2.
        T6.Text = ctrl.Text
        T6.BackColor = ctrl.BackColor
        T6.BorderStyle = BorderStyle.Fixed3D
        T6.Tag = ctrl.Tag
    End Sub

    Private Sub T7_DragDrop(sender As Object, e As DragEventArgs) Handles T7.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T7.Text = ctrl.Text
        T7.BackColor = ctrl.BackColor
        T7.BorderStyle = BorderStyle.Fixed3D
        T7.Tag = ctrl.Tag
    End Sub

    Private Sub T8_DragDrop(sender As Object, e As DragEventArgs) Handles T8.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T8.Text = ctrl.Text
        T8.BackColor = ctrl.BackColor
        T8.BorderStyle = BorderStyle.Fixed3D
        T8.Tag = ctrl.Tag
    End Sub

    Private Sub T9_DragDrop(sender As Object, e As DragEventArgs) Handles T9.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T9.Text = ctrl.Text
        T9.BackColor = ctrl.BackColor
        T9.BorderStyle = BorderStyle.Fixed3D
        T9.Tag = ctrl.Tag
    End Sub
    Private Sub T10_DragDrop(sender As Object, e As DragEventArgs) Handles T10.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T10.Text = ctrl.Text
        T10.BackColor = ctrl.BackColor
        T10.BorderStyle = BorderStyle.Fixed3D
        T10.Tag = ctrl.Tag
    End Sub

    Private Sub T11_DragDrop(sender As Object, e As DragEventArgs) Handles T11.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T11.Text = ctrl.Text
        T11.BackColor = ctrl.BackColor
        T11.BorderStyle = BorderStyle.Fixed3D
        T11.Tag = ctrl.Tag
    End Sub

    Private Sub T12_DragDrop(sender As Object, e As DragEventArgs) Handles T12.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T12.Text = ctrl.Text
        T12.BackColor = ctrl.BackColor
        T12.BorderStyle = BorderStyle.Fixed3D
        T12.Tag = ctrl.Tag
    End Sub

    Private Sub T13_DragDrop(sender As Object, e As DragEventArgs) Handles T13.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T13.Text = ctrl.Text
        T13.BackColor = ctrl.BackColor
        T13.BorderStyle = BorderStyle.Fixed3D
        T13.Tag = ctrl.Tag

    End Sub

    Private Sub T14_DragDrop(sender As Object, e As DragEventArgs) Handles T14.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T14.Text = ctrl.Text
        T14.BackColor = ctrl.BackColor
        T14.BorderStyle = BorderStyle.Fixed3D
        T14.Tag = ctrl.Tag
    End Sub

    ''' <summary>
    ''' Position 15 is read by Button46 even when SystemZahl is smaller, so this slot needs a usable
    ''' Tag as well.
    ''' </summary>
    Private Sub T15_DragDrop(sender As Object, e As DragEventArgs) Handles T15.DragDrop
        Dim ctrl As Label
        ctrl = e.Data.GetData(GetType(Label))

        T15.Text = ctrl.Text
        T15.BackColor = ctrl.BackColor
        T15.BorderStyle = BorderStyle.Fixed3D
        T15.Tag = ctrl.Tag
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Button n copies the label on its row ("Spiel n") into slot Tn. From then on Button46
        ' uses that label's Tag for position n. On rows 8 and 9 that is Label9 and Label8.
        T1.Text = Label1.Text
        T1.BackColor = Label1.BackColor
        T1.BorderStyle = BorderStyle.Fixed3D
        ' Same four-step copy as the drop handlers, so a button fill and a drop fill leave the
        ' slot in the same state for Button46.
        T1.Tag = Label1.Tag
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        T2.Text = Label2.Text
        T2.BackColor = Label2.BackColor
        T2.BorderStyle = BorderStyle.Fixed3D
        T2.Tag = Label2.Tag
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        T3.Text = Label3.Text

        T3.BackColor = Label3.BackColor
        T3.BorderStyle = BorderStyle.Fixed3D
        T3.Tag = Label3.Tag
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        T4.Text = Label4.Text
        T4.BackColor = Label4.BackColor
        T4.BorderStyle = BorderStyle.Fixed3D
        T4.Tag = Label4.Tag
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        T5.Text = Label5.Text
        T5.BackColor = Label5.BackColor
        T5.BorderStyle = BorderStyle.Fixed3D
        T5.Tag = Label5.Tag
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        T6.Text = Label6.Text
        T6.BackColor = Label6.BackColor
        T6.BorderStyle = BorderStyle.Fixed3D
        T6.Tag = Label6.Tag
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        T7.Text = Label7.Text
        T7.BackColor = Label7.BackColor
        T7.BorderStyle = BorderStyle.Fixed3D
        T7.Tag = Label7.Tag
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click


        T8.Text = Label9.Text
        T8.BackColor = Label9.BackColor
        T8.BorderStyle = BorderStyle.Fixed3D
        T8.Tag = Label9.Tag
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        T9.Text = Label8.Text
        T9.BackColor = Label8.BackColor
        T9.BorderStyle = BorderStyle.Fixed3D
        T9.Tag = Label8.Tag
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        T10.Text = Label10.Text
        T10.BackColor = Label10.BackColor
        T10.BorderStyle = BorderStyle.Fixed3D
        T10.Tag = Label10.Tag
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        T11.Text = Label11.Text
        T11.BackColor = Label11.BackColor
        T11.BorderStyle = BorderStyle.Fixed3D
        T11.Tag = Label11.Tag
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        T12.Text = Label12.Text
        T12.BackColor = Label12.BackColor
        T12.BorderStyle = BorderStyle.Fixed3D
        T12.Tag = Label12.Tag
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        T13.Text = Label13.Text
        T13.BackColor = Label13.BackColor
        T13.BorderStyle = BorderStyle.Fixed3D
        T13.Tag = Label13.Tag
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        T14.Text = Label14.Text
        T14.BackColor = Label14.BackColor
        T14.BorderStyle = BorderStyle.Fixed3D
        T14.Tag = Label14.Tag
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        T15.Text = Label15.Text
        T15.BackColor = Label15.BackColor
        T15.BorderStyle = BorderStyle.Fixed3D
        T15.Tag = Label15.Tag
    End Sub

    ''' <summary>
    ''' Recomputes the left-hand statistics from the shared Tippreihen, AnzahlReihen, SystemZahl and
    ''' Boxgrenze. It runs on form load and again from aktualisiere, so it has to be repeatable;
    ''' clearing ListBox1 first keeps a rerun from appending duplicate lines. Only rows 1 to
    ''' AnzahlReihen and columns 1 to SystemZahl are read.
    ''' </summary>
    Private Sub Verschieben_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i, k As Integer

        Dim sTemp As String
        ' The wait cursor covers the synchronous counting and is set back to the default at the
        ' end.
        Cursor.Current = Cursors.WaitCursor
        ' Feld(k, v) counts rows holding value v in column k. With upper bounds 15 and 4 it takes
        ' columns 1 to 15, so SystemZahl must not exceed 15; only value slots 0 to 2 are used.
        Dim Feld(15, 4) As Integer

        ListBox1.Items.Clear()
        ' A freshly declared array already holds zeros, so this loop only restates that for the
        ' columns in use.
        For i = 1 To SystemZahl
            Feld(i, 1) = 0
            Feld(i, 0) = 0
            Feld(i, 2) = 0
        Next

        For i = 1 To AnzahlReihen
            For k = 1 To SystemZahl
                ' Each cell is tested against 1, 0 and 2 separately, and any other value adds to
                ' no counter, so a column's three counts can sum to less than AnzahlReihen.
                ' Example: five rows whose column 2 holds 1, 1, 0, 2, 1 give Feld(2,1)=3,
                ' Feld(2,0)=1 and Feld(2,2)=1.
                If Tippreihen(i, k) = 1 Then
                    Feld(k, 1) += 1
                End If
                If Tippreihen(i, k) = 0 Then
                    Feld(k, 0) += 1
                End If
                If Tippreihen(i, k) = 2 Then
                    Feld(k, 2) += 1
                End If
            Next

            ' Counting covers all rows, but only the first Boxgrenze rows are listed; if Boxgrenze
            ' is 0, the list stays empty.
            If i <= Boxgrenze Then
                sTemp = ""
                For k = 1 To SystemZahl
                    sTemp = sTemp & Tippreihen(i, k).ToString & " "
                Next k
                ' Row 3 holding 1, 0, 2 becomes "Nr.: 3 - 1 0 2 ", with a trailing space left by
                ' the loop.
                ListBox1.Items.Add("Nr.: " & i.ToString & " - " & sTemp)
            End If
        Next i

        ' All fifteen positions are written even when SystemZahl is smaller; unused positions show
        ' 0 because their counters are never incremented.
        TextBox18.Text = Feld(1, 1).ToString
        TextBox19.Text = Feld(1, 0).ToString
        TextBox20.Text = Feld(1, 2).ToString

        TextBox21.Text = Feld(2, 1).ToString
        TextBox22.Text = Feld(2, 0).ToString
        TextBox23.Text = Feld(2, 2).ToString

        TextBox24.Text = Feld(3, 1).ToString
        TextBox25.Text = Feld(3, 0).ToString
        TextBox26.Text = Feld(3, 2).ToString

        TextBox27.Text = Feld(4, 1).ToString
        TextBox28.Text = Feld(4, 0).ToString
        TextBox29.Text = Feld(4, 2).ToString

        TextBox30.Text = Feld(5, 1).ToString
        TextBox31.Text = Feld(5, 0).ToString
        TextBox32.Text = Feld(5, 2).ToString


        TextBox33.Text = Feld(6, 1).ToString
        TextBox34.Text = Feld(6, 0).ToString
        TextBox35.Text = Feld(6, 2).ToString

        TextBox36.Text = Feld(7, 1).ToString
        TextBox37.Text = Feld(7, 0).ToString
        TextBox38.Text = Feld(7, 2).ToString

        TextBox39.Text = Feld(8, 1).ToString
        TextBox40.Text = Feld(8, 0).ToString
        TextBox41.Text = Feld(8, 2).ToString

        TextBox42.Text = Feld(9, 1).ToString
        TextBox43.Text = Feld(9, 0).ToString
        TextBox44.Text = Feld(9, 2).ToString

        TextBox45.Text = Feld(10, 1).ToString
        TextBox46.Text = Feld(10, 0).ToString
        TextBox47.Text = Feld(10, 2).ToString

        TextBox48.Text = Feld(11, 1).ToString
        TextBox49.Text = Feld(11, 0).ToString
        TextBox50.Text = Feld(11, 2).ToString

        TextBox51.Text = Feld(12, 1).ToString
        TextBox52.Text = Feld(12, 0).ToString
        TextBox53.Text = Feld(12, 2).ToString

        TextBox54.Text = Feld(13, 1).ToString
        TextBox55.Text = Feld(13, 0).ToString
        TextBox56.Text = Feld(13, 2).ToString

        TextBox57.Text = Feld(14, 1).ToString
        TextBox58.Text = Feld(14, 0).ToString
        TextBox59.Text = Feld(14, 2).ToString

        TextBox60.Text = Feld(15, 1).ToString
        TextBox61.Text = Feld(15, 0).ToString
        TextBox62.Text = Feld(15, 2).ToString

        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub aktualisiere_Click(sender As Object, e As EventArgs) Handles aktualisiere.Click
        ' Reruns the load handler to refresh the left-hand counts and list after Tippreihen or
        ' AnzahlReihen have changed; the slots and the right-hand side are left as they are.
        Verschieben_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Builds Tippreihen2 as a column rearrangement of Tippreihen: position n of each row takes the
    ''' value from the column whose number is held in Tn.Tag. It then lists the first Boxgrenze
    ''' rearranged rows in ListBox2, copies the row count to AnzahlReihen2, and fills the right-hand
    ''' count boxes the same way the load handler fills the left ones.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        Dim j, l As Integer
        Dim sTemp As String
        Dim Feld2(,) As Integer
        Dim ZaehlerSortierung As Integer = 0
        Cursor.Current = Cursors.WaitCursor

        ListBox2.Items.Clear()

        For j = 1 To AnzahlReihen
            ' Each Tn.Tag is an Object used directly as a column index, so every slot from T1 to
            ' T15 must hold a Tag that is a valid column number for Tippreihen. Example: if T1 was
            ' filled from a label whose Tag is 3, then Tippreihen2(j, 1) becomes Tippreihen(j, 3)
            ' for every row j.
            Tippreihen2(j, 1) = Tippreihen(j, T1.Tag)
            Tippreihen2(j, 2) = Tippreihen(j, T2.Tag)
            Tippreihen2(j, 3) = Tippreihen(j, T3.Tag)
            Tippreihen2(j, 4) = Tippreihen(j, T4.Tag)
            Tippreihen2(j, 5) = Tippreihen(j, T5.Tag)
            Tippreihen2(j, 6) = Tippreihen(j, T6.Tag)
            Tippreihen2(j, 7) = Tippreihen(j, T7.Tag)
            Tippreihen2(j, 8) = Tippreihen(j, T8.Tag)
            Tippreihen2(j, 9) = Tippreihen(j, T9.Tag)
            Tippreihen2(j, 10) = Tippreihen(j, T10.Tag)
            Tippreihen2(j, 11) = Tippreihen(j, T11.Tag)
            Tippreihen2(j, 12) = Tippreihen(j, T12.Tag)
            Tippreihen2(j, 13) = Tippreihen(j, T13.Tag)
            Tippreihen2(j, 14) = Tippreihen(j, T14.Tag)
            Tippreihen2(j, 15) = Tippreihen(j, T15.Tag)

            ' These lines carry no "Nr.:" prefix, unlike ListBox1, so ListBox2 item i-1 matches
            ' row i only by its position in the list.
            If j <= Boxgrenze Then
                sTemp = ""
                For l = 1 To SystemZahl
                    sTemp = sTemp & Tippreihen2(j, l).ToString & " "
                Next l
                ListBox2.Items.Add(sTemp)
            End If
        Next j
        ' Stores the row count of Tippreihen2 in the shared AnzahlReihen2; it equals the source
        ' count because no rows are dropped.
        AnzahlReihen2 = AnzahlReihen
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString
        ' Feld2 is declared without bounds, so this ReDim must come before the counting loop. It
        ' also gives a fresh zeroed array on every click, so counts from an earlier click do not
        ' accumulate.
        ReDim Feld2(15, 4)
        For j = 1 To AnzahlReihen
            For l = 1 To SystemZahl
                ' The rearrangement only moves whole columns, so each position's counts equal the
                ' left-hand counts of its source column; a column taken twice shows the same
                ' counts twice.
                If Tippreihen2(j, l) = 1 Then
                    Feld2(l, 1) += 1
                End If
                If Tippreihen2(j, l) = 0 Then
                    Feld2(l, 0) += 1
                End If
                If Tippreihen2(j, l) = 2 Then
                    Feld2(l, 2) += 1
                End If
            Next
        Next

        ' Same triple layout as the left side, offset by 100: position n uses TextBox(118+3(n-1))
        ' for 1, then the next box for 0 and the one after for 2.
        TextBox118.Text = Feld2(1, 1).ToString
        TextBox119.Text = Feld2(1, 0).ToString
        TextBox120.Text = Feld2(1, 2).ToString

        TextBox121.Text = Feld2(2, 1).ToString
        TextBox122.Text = Feld2(2, 0).ToString
        TextBox123.Text = Feld2(2, 2).ToString

        TextBox124.Text = Feld2(3, 1).ToString
        TextBox125.Text = Feld2(3, 0).ToString
        TextBox126.Text = Feld2(3, 2).ToString

        TextBox127.Text = Feld2(4, 1).ToString
        TextBox128.Text = Feld2(4, 0).ToString
        TextBox129.Text = Feld2(4, 2).ToString

        TextBox130.Text = Feld2(5, 1).ToString
        TextBox131.Text = Feld2(5, 0).ToString
        TextBox132.Text = Feld2(5, 2).ToString

        TextBox133.Text = Feld2(6, 1).ToString
        TextBox134.Text = Feld2(6, 0).ToString
        TextBox135.Text = Feld2(6, 2).ToString

        TextBox136.Text = Feld2(7, 1).ToString
        TextBox137.Text = Feld2(7, 0).ToString
        TextBox138.Text = Feld2(7, 2).ToString

        TextBox139.Text = Feld2(8, 1).ToString
        TextBox140.Text = Feld2(8, 0).ToString
        TextBox141.Text = Feld2(8, 2).ToString

        TextBox142.Text = Feld2(9, 1).ToString
        TextBox143.Text = Feld2(9, 0).ToString
        TextBox144.Text = Feld2(9, 2).ToString

        TextBox145.Text = Feld2(10, 1).ToString
        TextBox146.Text = Feld2(10, 0).ToString
        TextBox147.Text = Feld2(10, 2).ToString

        TextBox148.Text = Feld2(11, 1).ToString
        TextBox149.Text = Feld2(11, 0).ToString
        TextBox150.Text = Feld2(11, 2).ToString

        TextBox151.Text = Feld2(12, 1).ToString
        TextBox152.Text = Feld2(12, 0).ToString
        TextBox153.Text = Feld2(12, 2).ToString

        TextBox154.Text = Feld2(13, 1).ToString
        TextBox155.Text = Feld2(13, 0).ToString
        TextBox156.Text = Feld2(13, 2).ToString

        TextBox157.Text = Feld2(14, 1).ToString
        TextBox158.Text = Feld2(14, 0).ToString
        TextBox159.Text = Feld2(14, 2).ToString

        TextBox160.Text = Feld2(15, 1).ToString
        TextBox161.Text = Feld2(15, 0).ToString
        TextBox162.Text = Feld2(15, 2).ToString

        Cursor.Current = Cursors.Default
    End Sub
End Class
