Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.SystemIcons
Imports System.Drawing.Point


Partial Public Class Lotto_to_Toto
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Each handler toggles between a pair of images: the even index means unselected and the
    ''' following odd index means selected. The image index is the only record of the state, so im
    ''' must be changed together with it.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The test looks only for the unselected index of this button's pair, so a click in any
        ' other state takes the Else branch. Two clicks from the unselected state return the
        ' button to index 0 and its flag to 0.
        If (Button13.ImageIndex = 0) Then
            ' button_clear is called first, so the image and flag set below are the last writes to
            ' this button and its im cell.
            button_clear()
            ' Across this file the buttons use image indices 0 to 5, two per position within a
            ' group of three.
            Button13.ImageIndex = 1
            ' The first button of each group writes column 1, not column 0. The middle button
            ' writes column 0 and the last writes column 2, so the column order does not follow
            ' the button numbering.
            im(5, 1) = 1

        Else
            ' Any index other than the unselected one lands here, including the selected one, and
            ' resets both the picture and the flag to unselected.
            Button13.ImageIndex = 0
            ' This branch also catches the selected index 1, so one click both shows the
            ' unselected picture and clears the flag, with no call to button_clear.
            im(5, 1) = 0
        End If
    End Sub

    ''' <summary>
    ''' This is the middle button of a group, using image pair 2/3 and column 0.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' The test is for 2 rather than 0 because this button's pictures are images 2 and 3. A
        ' test for 0 would never match while the button stays within its pair, and every click
        ' would fall to the Else branch.
        If (Button14.ImageIndex = 2) Then
            button_clear()
            Button14.ImageIndex = 3
            ' Each of the 27 handlers here, Button13 through Button39, owns exactly one cell of
            ' rows 5 to 13 times columns 0 to 2. That is 9 rows by 3 columns, so no two buttons
            ' write the same flag.
            im(5, 0) = 1

        Else
            ' Resetting to 2 keeps the button inside its own pair instead of falling back to image
            ' 0, which belongs to the first button of a group.
            Button14.ImageIndex = 2
            im(5, 0) = 0
        End If
    End Sub

    ''' <summary>
    ''' This is the last button of a group, using image pair 4/5 and column 2.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If (Button15.ImageIndex = 4) Then
            button_clear()
            Button15.ImageIndex = 5
            ' Column 2 is the only column the last button of each group writes.
            im(5, 2) = 1

        Else
            ' Index 4 is this button's unselected picture, paired with 5 for selected.
            Button15.ImageIndex = 4
            im(5, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' From here each group of three repeats the same pattern one match row further down, so
    ''' Button16 to Button18 write row 6.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' A button numbered n in this file writes row 5 + (n - 13) \ 3, using integer division.
        ' For Button16 that is 5 + 3 \ 3 = 6.
        If (Button16.ImageIndex = 0) Then
            button_clear()
            Button16.ImageIndex = 1
            im(6, 1) = 1

        Else
            Button16.ImageIndex = 0
            im(6, 1) = 0
        End If
    End Sub

    ''' <summary>
    ''' As the middle button of the row 6 group, Button17 repeats Button14's image pair 2/3 and
    ''' column 0, one row further down.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If (Button17.ImageIndex = 2) Then
            button_clear()
            Button17.ImageIndex = 3
            im(6, 0) = 1

        Else
            Button17.ImageIndex = 2
            im(6, 0) = 0
        End If
    End Sub

    ''' <summary>
    ''' Button18 closes the row 6 group with pair 4/5 and column 2, like Button15.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If (Button18.ImageIndex = 4) Then
            button_clear()
            Button18.ImageIndex = 5
            im(6, 2) = 1

        Else
            Button18.ImageIndex = 4
            im(6, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' Button19 opens the row 7 group: (19 - 13) \ 3 = 2, and 5 + 2 = 7.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If (Button19.ImageIndex = 0) Then
            button_clear()
            Button19.ImageIndex = 1
            im(7, 1) = 1

        Else
            Button19.ImageIndex = 0
            im(7, 1) = 0
        End If
    End Sub

    ''' <summary>
    ''' Middle button of row 7: pair 2/3, column 0.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If (Button20.ImageIndex = 2) Then
            button_clear()
            Button20.ImageIndex = 3
            im(7, 0) = 1

        Else
            Button20.ImageIndex = 2
            im(7, 0) = 0
        End If
    End Sub

    ''' <summary>
    ''' Last button of row 7: pair 4/5, column 2.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If (Button21.ImageIndex = 4) Then
            button_clear()
            Button21.ImageIndex = 5
            im(7, 2) = 1

        Else
            Button21.ImageIndex = 4
            im(7, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' (22 - 13) \ 3 = 3, so this group writes row 8.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If (Button22.ImageIndex = 0) Then
            button_clear()
            Button22.ImageIndex = 1
            im(8, 1) = 1

        Else
            Button22.ImageIndex = 0
            im(8, 1) = 0
        End If
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If (Button23.ImageIndex = 2) Then
            button_clear()
            Button23.ImageIndex = 3
            im(8, 0) = 1

        Else
            Button23.ImageIndex = 2
            im(8, 0) = 0
        End If
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        If (Button24.ImageIndex = 4) Then
            button_clear()
            Button24.ImageIndex = 5
            im(8, 2) = 1

        Else
            Button24.ImageIndex = 4
            im(8, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' (25 - 13) \ 3 = 4, so this group writes row 9.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If (Button25.ImageIndex = 0) Then
            button_clear()
            Button25.ImageIndex = 1
            im(9, 1) = 1

        Else
            Button25.ImageIndex = 0
            im(9, 1) = 0
        End If
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If (Button26.ImageIndex = 2) Then
            button_clear()
            Button26.ImageIndex = 3
            im(9, 0) = 1

        Else
            Button26.ImageIndex = 2
            im(9, 0) = 0
        End If
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If (Button27.ImageIndex = 4) Then
            button_clear()
            Button27.ImageIndex = 5
            im(9, 2) = 1

        Else
            Button27.ImageIndex = 4
            im(9, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' (28 - 13) \ 3 = 5, so this group writes row 10.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If (Button28.ImageIndex = 0) Then
            button_clear()
            Button28.ImageIndex = 1
            im(10, 1) = 1

        Else
            Button28.ImageIndex = 0
            im(10, 1) = 0
        End If
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If (Button29.ImageIndex = 2) Then
            button_clear()
            Button29.ImageIndex = 3
            im(10, 0) = 1

        Else
            Button29.ImageIndex = 2
            im(10, 0) = 0
        End If
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If (Button30.ImageIndex = 4) Then
            button_clear()
            Button30.ImageIndex = 5
            im(10, 2) = 1

        Else
            Button30.ImageIndex = 4
            im(10, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' For Button31, (31 - 13) \ 3 = 6 gives row 11. Being first in its group gives it image pair
    ''' 0/1 and column 1, which matches im(11, 1) below.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If (Button31.ImageIndex = 0) Then
            button_clear()
            Button31.ImageIndex = 1
            im(11, 1) = 1

        Else
            Button31.ImageIndex = 0
            im(11, 1) = 0
        End If
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If (Button32.ImageIndex = 2) Then
            button_clear()
            Button32.ImageIndex = 3
            im(11, 0) = 1

        Else
            Button32.ImageIndex = 2
            im(11, 0) = 0
        End If
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        If (Button33.ImageIndex = 4) Then
            button_clear()
            Button33.ImageIndex = 5
            im(11, 2) = 1

        Else
            Button33.ImageIndex = 4
            im(11, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' (34 - 13) \ 3 = 7, so this group writes row 12.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        If (Button34.ImageIndex = 0) Then
            button_clear()
            Button34.ImageIndex = 1
            im(12, 1) = 1

        Else
            Button34.ImageIndex = 0
            im(12, 1) = 0
        End If
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        If (Button35.ImageIndex = 2) Then
            button_clear()
            Button35.ImageIndex = 3
            im(12, 0) = 1

        Else
            Button35.ImageIndex = 2
            im(12, 0) = 0
        End If
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If (Button36.ImageIndex = 4) Then
            button_clear()
            Button36.ImageIndex = 5
            im(12, 2) = 1

        Else
            Button36.ImageIndex = 4
            im(12, 2) = 0
        End If
    End Sub

    ''' <summary>
    ''' (37 - 13) \ 3 = 8, so this last group writes row 13.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        If (Button37.ImageIndex = 0) Then
            button_clear()
            Button37.ImageIndex = 1
            im(13, 1) = 1

        Else
            Button37.ImageIndex = 0
            im(13, 1) = 0
        End If
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If (Button38.ImageIndex = 2) Then
            button_clear()
            Button38.ImageIndex = 3
            im(13, 0) = 1

        Else
            Button38.ImageIndex = 2
            im(13, 0) = 0
        End If
    End Sub

    ''' <summary>
    ''' This is the last button of the last group and writes row 13, the highest row these buttons
    ''' touch.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If (Button39.ImageIndex = 4) Then
            button_clear()
            Button39.ImageIndex = 5
            ' im(13, 2) is the last element of the array that ReDim allocates in the Load handler,
            ' so this write sits exactly at the upper bound in both dimensions.
            im(13, 2) = 1

        Else
            Button39.ImageIndex = 4
            im(13, 2) = 0
        End If
    End Sub
    ''' <summary>
    ''' Windows Forms raises Load before the form is first shown, so the array below is in place
    ''' before a user can click any of these buttons.
    ''' </summary>
    Private Sub Lotto_to_Toto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ReDim without Preserve replaces any array im already held with a new one of 14 by 3
        ' elements, indices 0 to 13 and 0 to 2, each holding its element type's default. Rows 0 to
        ' 4 exist, but no handler in this file writes them.
        ReDim im(13, 2)

    End Sub
End Class
