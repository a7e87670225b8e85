' Drives a form of 45 numeric spinners (NumericUpDown1 to 45, set up in groups of three), two
' further spinners, fifteen combo boxes and a result list. The RadioButton3 and RadioButton4
' handlers each put all 45 spinners into one mode. The RadioButton3 mode uses whole numbers 10, 6
' and 5, step 1 and a maximum of 21. The RadioButton4 mode uses two decimals, values 2.05, 2 and
' 1.65, step 0.05 and a maximum of 10. After that, each handler overwrites the defaults from a
' text file picked by the checked radio button. aktualisiere_Click is separate from them: it lists
' the rows of Tippreihen in ListBox1 and writes the row total into TBAnzahlReihen.
Partial Public Class Quotex_5500_21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled only by aktualisiere_Click, one item per row of Tippreihen, up to Boxgrenze items.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Receives the label text with the full AnzahlReihen count, which can be larger than the
    ''' number of items in ListBox1.
    ''' </summary>
    Friend WithEvents TBAnzahlReihen As System.Windows.Forms.TextBox

    ''' <summary>
    ''' CheckedChanged fires when RadioButton3 becomes checked and also when it becomes unchecked.
    ''' Each time, the spinners are reset to whole-number mode, and then the file for whichever
    ''' button is checked at that moment is loaded.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ' Value is assigned before Maximum, so each default must fit the Maximum left over from
        ' the previous mode. The values 10, 6 and 5 all fit the two-decimal mode's maximum of 10,
        ' so the order is safe.
        NumericUpDown1.Value = 10
        NumericUpDown2.Value = 6
        NumericUpDown3.Value = 5
        NumericUpDown1.Increment = 1
        NumericUpDown2.Increment = 1
        NumericUpDown3.Increment = 1
        ' From here on, any value above 21 read from the file makes the Value assignment below
        ' throw.
        NumericUpDown1.Maximum = 21
        NumericUpDown2.Maximum = 21
        NumericUpDown3.Maximum = 21
        NumericUpDown1.DecimalPlaces = 0
        NumericUpDown2.DecimalPlaces = 0
        NumericUpDown3.DecimalPlaces = 0
        ' The same pattern repeats through NumericUpDown45. Within each group of three, the first
        ' spinner gets 10, the second 6 and the third 5.
        NumericUpDown4.Value = 10
        NumericUpDown5.Value = 6
        NumericUpDown6.Value = 5
        NumericUpDown4.Increment = 1
        NumericUpDown5.Increment = 1
        NumericUpDown6.Increment = 1
        NumericUpDown4.Maximum = 21
        NumericUpDown5.Maximum = 21
        NumericUpDown6.Maximum = 21
        NumericUpDown4.DecimalPlaces = 0
        NumericUpDown5.DecimalPlaces = 0
        NumericUpDown6.DecimalPlaces = 0
        NumericUpDown7.Value = 10
        NumericUpDown8.Value = 6
        NumericUpDown9.Value = 5
        NumericUpDown7.Increment = 1
        NumericUpDown8.Increment = 1
        NumericUpDown9.Increment = 1
        NumericUpDown7.Maximum = 21
        NumericUpDown8.Maximum = 21
        NumericUpDown9.Maximum = 21
        NumericUpDown7.DecimalPlaces = 0
        NumericUpDown8.DecimalPlaces = 0
        NumericUpDown9.DecimalPlaces = 0
        NumericUpDown10.Value = 10
        NumericUpDown11.Value = 6
        NumericUpDown12.Value = 5
        NumericUpDown10.Increment = 1
        NumericUpDown11.Increment = 1
        NumericUpDown12.Increment = 1
        NumericUpDown10.Maximum = 21
        NumericUpDown11.Maximum = 21
        NumericUpDown12.Maximum = 21
        NumericUpDown10.DecimalPlaces = 0
        NumericUpDown11.DecimalPlaces = 0
        NumericUpDown12.DecimalPlaces = 0
        NumericUpDown13.Value = 10
        NumericUpDown14.Value = 6
        NumericUpDown15.Value = 5
        NumericUpDown13.Increment = 1
        NumericUpDown14.Increment = 1
        NumericUpDown15.Increment = 1
        NumericUpDown13.Maximum = 21
        NumericUpDown14.Maximum = 21
        NumericUpDown15.Maximum = 21
        NumericUpDown13.DecimalPlaces = 0
        NumericUpDown14.DecimalPlaces = 0
        NumericUpDown15.DecimalPlaces = 0
        NumericUpDown16.Value = 10
        NumericUpDown17.Value = 6
        NumericUpDown18.Value = 5
        NumericUpDown16.Increment = 1
        NumericUpDown17.Increment = 1
        NumericUpDown18.Increment = 1
        NumericUpDown16.Maximum = 21
        NumericUpDown17.Maximum = 21
        NumericUpDown18.Maximum = 21
        NumericUpDown16.DecimalPlaces = 0
        NumericUpDown17.DecimalPlaces = 0
        NumericUpDown18.DecimalPlaces = 0
        NumericUpDown19.Value = 10
        NumericUpDown20.Value = 6
        NumericUpDown21.Value = 5
        NumericUpDown19.Increment = 1
        NumericUpDown20.Increment = 1
        NumericUpDown21.Increment = 1
        NumericUpDown19.Maximum = 21
        NumericUpDown20.Maximum = 21
        NumericUpDown21.Maximum = 21
        NumericUpDown19.DecimalPlaces = 0
        NumericUpDown20.DecimalPlaces = 0
        NumericUpDown21.DecimalPlaces = 0
        NumericUpDown22.Value = 10
        NumericUpDown23.Value = 6
        NumericUpDown24.Value = 5
        NumericUpDown22.Increment = 1
        NumericUpDown23.Increment = 1
        NumericUpDown24.Increment = 1
        NumericUpDown22.Maximum = 21
        NumericUpDown23.Maximum = 21
        NumericUpDown24.Maximum = 21
        NumericUpDown22.DecimalPlaces = 0
        NumericUpDown23.DecimalPlaces = 0
        NumericUpDown24.DecimalPlaces = 0
        NumericUpDown25.Value = 10
        NumericUpDown26.Value = 6
        NumericUpDown27.Value = 5
        NumericUpDown25.Increment = 1
        NumericUpDown26.Increment = 1
        NumericUpDown27.Increment = 1
        NumericUpDown25.Maximum = 21
        NumericUpDown26.Maximum = 21
        NumericUpDown27.Maximum = 21
        NumericUpDown25.DecimalPlaces = 0
        NumericUpDown26.DecimalPlaces = 0
        NumericUpDown27.DecimalPlaces = 0
        NumericUpDown28.Value = 10
        NumericUpDown29.Value = 6
        NumericUpDown30.Value = 5
        NumericUpDown28.Increment = 1
        NumericUpDown29.Increment = 1
        NumericUpDown30.Increment = 1
        NumericUpDown28.Maximum = 21
        NumericUpDown29.Maximum = 21
        NumericUpDown30.Maximum = 21
        NumericUpDown28.DecimalPlaces = 0
        NumericUpDown29.DecimalPlaces = 0
        NumericUpDown30.DecimalPlaces = 0
        NumericUpDown31.Value = 10
        NumericUpDown32.Value = 6
        NumericUpDown33.Value = 5
        NumericUpDown31.Increment = 1
        NumericUpDown32.Increment = 1
        NumericUpDown33.Increment = 1
        NumericUpDown31.Maximum = 21
        NumericUpDown32.Maximum = 21
        NumericUpDown33.Maximum = 21
        NumericUpDown31.DecimalPlaces = 0
        NumericUpDown32.DecimalPlaces = 0
        NumericUpDown33.DecimalPlaces = 0
        NumericUpDown34.Value = 10
        NumericUpDown35.Value = 6
        NumericUpDown36.Value = 5
        NumericUpDown34.Increment = 1
        NumericUpDown35.Increment = 1
        NumericUpDown36.Increment = 1
        NumericUpDown34.Maximum = 21
        NumericUpDown35.Maximum = 21
        NumericUpDown36.Maximum = 21
        NumericUpDown34.DecimalPlaces = 0
        NumericUpDown35.DecimalPlaces = 0
        NumericUpDown36.DecimalPlaces = 0
        NumericUpDown37.Value = 10
        NumericUpDown38.Value = 6
        NumericUpDown39.Value = 5
        NumericUpDown37.Increment = 1
        NumericUpDown38.Increment = 1
        NumericUpDown39.Increment = 1
        NumericUpDown37.Maximum = 21
        NumericUpDown38.Maximum = 21
        NumericUpDown39.Maximum = 21
        NumericUpDown37.DecimalPlaces = 0
        NumericUpDown38.DecimalPlaces = 0
        NumericUpDown39.DecimalPlaces = 0
        NumericUpDown40.Value = 10
        NumericUpDown41.Value = 6
        NumericUpDown42.Value = 5
        NumericUpDown40.Increment = 1
        NumericUpDown41.Increment = 1
        NumericUpDown42.Increment = 1
        NumericUpDown40.Maximum = 21
        NumericUpDown41.Maximum = 21
        NumericUpDown42.Maximum = 21
        NumericUpDown40.DecimalPlaces = 0
        NumericUpDown41.DecimalPlaces = 0
        NumericUpDown42.DecimalPlaces = 0
        NumericUpDown43.Value = 10
        NumericUpDown44.Value = 6
        NumericUpDown45.Value = 5
        NumericUpDown43.Increment = 1
        NumericUpDown44.Increment = 1
        NumericUpDown45.Increment = 1
        NumericUpDown43.Maximum = 21
        NumericUpDown44.Maximum = 21
        NumericUpDown45.Maximum = 21
        NumericUpDown43.DecimalPlaces = 0
        NumericUpDown44.DecimalPlaces = 0
        NumericUpDown45.DecimalPlaces = 0

        ' Later tests override earlier ones. If no button is checked, Quotex1 is kept. If several
        ' are checked, RadioButton3 wins because it is tested last. OrtEigeneDateien is joined
        ' with no separator, so it must already end with a backslash.
        Dim Dateiname As String = OrtEigeneDateien & "Daten\Quotex1.txt"
        If RadioButton1.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex1.txt"
        If RadioButton4.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex2.txt"
        If RadioButton2.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex3.txt"
        If RadioButton3.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex4.txt"

        ' If the file is missing, the defaults just set stay in place and nothing else changes.
        If System.IO.File.Exists(Dateiname) Then
            Dim FILE_NAME As String = Dateiname
            Dim reader As New System.IO.FileStream(FILE_NAME, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sr As New System.IO.StreamReader(reader)
            Try
                For i = 1 To 45
                    DirectCast(FindControl("NumericUpDown" & i.ToString, Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
                Next i
                For i = 1 To 15
                    ' Only the exact text "0" selects index 0. Anything else, such as "1", "0 " or
                    ' a missing line at end of file (Nothing compares unequal to "0"), selects
                    ' index 1.
                    If sr.ReadLine = "0" Then
                        DirectCast(FindControl("ComboBox" & i.ToString, Me), ComboBox).SelectedIndex = 0
                    Else
                        DirectCast(FindControl("ComboBox" & i.ToString, Me), ComboBox).SelectedIndex = 1
                    End If
                Next i
                ' NumericUpDown46 and 47 are not touched by either mode reset, so their range and
                ' value come from elsewhere, changed here only by the file.
                DirectCast(FindControl("NumericUpDown46", Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
                DirectCast(FindControl("NumericUpDown47", Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
            Catch ex As Exception

            End Try
            ' The Catch swallows every read error, so these closes are reached after a failed load
            ' as well as after a complete one.
            sr.Close()
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' This handler mirrors the RadioButton3 handler with two-decimal defaults. It also fires when
    ''' RadioButton4 is unchecked, and in that case it loads the other checked button's file while
    ''' the spinners are capped at 10.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        ' Value is set while Maximum may still be 21 from whole-number mode. Lowering Maximum to
        ' 10 afterwards is safe because every new default is at most 2.05.
        NumericUpDown1.Value = 2.05
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 1.65
        ' With a step of 0.05 and two decimal places, one arrow click moves 2.05 to 2.10 or down
        ' to 2.00.
        NumericUpDown1.Increment = 0.05
        NumericUpDown2.Increment = 0.05
        NumericUpDown3.Increment = 0.05
        ' A file value above 10 now throws in the load loop below and stops reading at that line.
        NumericUpDown1.Maximum = 10
        NumericUpDown2.Maximum = 10
        NumericUpDown3.Maximum = 10
        NumericUpDown1.DecimalPlaces = 2
        NumericUpDown2.DecimalPlaces = 2
        NumericUpDown3.DecimalPlaces = 2
        NumericUpDown4.Value = 2.05
        NumericUpDown5.Value = 2
        NumericUpDown6.Value = 1.65
        NumericUpDown4.Increment = 0.05
        NumericUpDown5.Increment = 0.05
        NumericUpDown6.Increment = 0.05
        NumericUpDown4.Maximum = 10
        NumericUpDown5.Maximum = 10
        NumericUpDown6.Maximum = 10
        NumericUpDown4.DecimalPlaces = 2
        NumericUpDown5.DecimalPlaces = 2
        NumericUpDown6.DecimalPlaces = 2
        NumericUpDown7.Value = 2.05
        NumericUpDown8.Value = 2
        NumericUpDown9.Value = 1.65
        NumericUpDown7.Increment = 0.05
        NumericUpDown8.Increment = 0.05
        NumericUpDown9.Increment = 0.05
        NumericUpDown7.Maximum = 10
        NumericUpDown8.Maximum = 10
        NumericUpDown9.Maximum = 10
        NumericUpDown7.DecimalPlaces = 2
        NumericUpDown8.DecimalPlaces = 2
        NumericUpDown9.DecimalPlaces = 2
        NumericUpDown10.Value = 2.05
        NumericUpDown11.Value = 2
        NumericUpDown12.Value = 1.65
        NumericUpDown10.Increment = 0.05
        NumericUpDown11.Increment = 0.05
        NumericUpDown12.Increment = 0.05
        NumericUpDown10.Maximum = 10
        NumericUpDown11.Maximum = 10
        NumericUpDown12.Maximum = 10
        NumericUpDown10.DecimalPlaces = 2
        NumericUpDown11.DecimalPlaces = 2
        NumericUpDown12.DecimalPlaces = 2
        NumericUpDown13.Value = 2.05
        NumericUpDown14.Value = 2
        NumericUpDown15.Value = 1.65
        NumericUpDown13.Increment = 0.05
        NumericUpDown14.Increment = 0.05
        NumericUpDown15.Increment = 0.05
        NumericUpDown13.Maximum = 10
        NumericUpDown14.Maximum = 10
        NumericUpDown15.Maximum = 10
        NumericUpDown13.DecimalPlaces = 2
        NumericUpDown14.DecimalPlaces = 2
        NumericUpDown15.DecimalPlaces = 2
        NumericUpDown16.Value = 2.05
        NumericUpDown17.Value = 2
        NumericUpDown18.Value = 1.65
        NumericUpDown16.Increment = 0.05
        NumericUpDown17.Increment = 0.05
        NumericUpDown18.Increment = 0.05
        NumericUpDown16.Maximum = 10
        NumericUpDown17.Maximum = 10
        NumericUpDown18.Maximum = 10
        NumericUpDown16.DecimalPlaces = 2
        NumericUpDown17.DecimalPlaces = 2
        NumericUpDown18.DecimalPlaces = 2
        NumericUpDown19.Value = 2.05
        NumericUpDown20.Value = 2
        NumericUpDown21.Value = 1.65
        NumericUpDown19.Increment = 0.05
        NumericUpDown20.Increment = 0.05
        NumericUpDown21.Increment = 0.05
        NumericUpDown19.Maximum = 10
        NumericUpDown20.Maximum = 10
        NumericUpDown21.Maximum = 10
        NumericUpDown19.DecimalPlaces = 2
        NumericUpDown20.DecimalPlaces = 2
        NumericUpDown21.DecimalPlaces = 2
        NumericUpDown22.Value = 2.05
        NumericUpDown23.Value = 2
        NumericUpDown24.Value = 1.65
        NumericUpDown22.Increment = 0.05
        NumericUpDown23.Increment = 0.05
        NumericUpDown24.Increment = 0.05
        NumericUpDown22.Maximum = 10
        NumericUpDown23.Maximum = 10
        NumericUpDown24.Maximum = 10
        NumericUpDown22.DecimalPlaces = 2
        NumericUpDown23.DecimalPlaces = 2
        NumericUpDown24.DecimalPlaces = 2
        NumericUpDown25.Value = 2.05
        NumericUpDown26.Value = 2
        NumericUpDown27.Value = 1.65
        NumericUpDown25.Increment = 0.05
        NumericUpDown26.Increment = 0.05
        NumericUpDown27.Increment = 0.05
        NumericUpDown25.Maximum = 10
        NumericUpDown26.Maximum = 10
        NumericUpDown27.Maximum = 10
        NumericUpDown25.DecimalPlaces = 2
        NumericUpDown26.DecimalPlaces = 2
        NumericUpDown27.DecimalPlaces = 2
        NumericUpDown28.Value = 2.05
        NumericUpDown29.Value = 2
        NumericUpDown30.Value = 1.65
        NumericUpDown28.Increment = 0.05
        NumericUpDown29.Increment = 0.05
        NumericUpDown30.Increment = 0.05
        NumericUpDown28.Maximum = 10
        NumericUpDown29.Maximum = 10
        NumericUpDown30.Maximum = 10
        NumericUpDown28.DecimalPlaces = 2
        NumericUpDown29.DecimalPlaces = 2
        NumericUpDown30.DecimalPlaces = 2
        NumericUpDown31.Value = 2.05
        NumericUpDown32.Value = 2
        NumericUpDown33.Value = 1.65
        NumericUpDown31.Increment = 0.05
        NumericUpDown32.Increment = 0.05
        NumericUpDown33.Increment = 0.05
        NumericUpDown31.Maximum = 10
        NumericUpDown32.Maximum = 10
        NumericUpDown33.Maximum = 10
        NumericUpDown31.DecimalPlaces = 2
        NumericUpDown32.DecimalPlaces = 2
        NumericUpDown33.DecimalPlaces = 2
        NumericUpDown34.Value = 2.05
        NumericUpDown35.Value = 2
        NumericUpDown36.Value = 1.65
        NumericUpDown34.Increment = 0.05
        NumericUpDown35.Increment = 0.05
        NumericUpDown36.Increment = 0.05
        NumericUpDown34.Maximum = 10
        NumericUpDown35.Maximum = 10
        NumericUpDown36.Maximum = 10
        NumericUpDown34.DecimalPlaces = 2
        NumericUpDown35.DecimalPlaces = 2
        NumericUpDown36.DecimalPlaces = 2
        NumericUpDown37.Value = 2.05
        NumericUpDown38.Value = 2
        NumericUpDown39.Value = 1.65
        NumericUpDown37.Increment = 0.05
        NumericUpDown38.Increment = 0.05
        NumericUpDown39.Increment = 0.05
        NumericUpDown37.Maximum = 10
        NumericUpDown38.Maximum = 10
        NumericUpDown39.Maximum = 10
        NumericUpDown37.DecimalPlaces = 2
        NumericUpDown38.DecimalPlaces = 2
        NumericUpDown39.DecimalPlaces = 2
        NumericUpDown40.Value = 2.05
        NumericUpDown41.Value = 2
        NumericUpDown42.Value = 1.65
        NumericUpDown40.Increment = 0.05
        NumericUpDown41.Increment = 0.05
        NumericUpDown42.Increment = 0.05
        NumericUpDown40.Maximum = 10
        NumericUpDown41.Maximum = 10
        NumericUpDown42.Maximum = 10
        NumericUpDown40.DecimalPlaces = 2
        NumericUpDown41.DecimalPlaces = 2
        NumericUpDown42.DecimalPlaces = 2
        NumericUpDown43.Value = 2.05
        NumericUpDown44.Value = 2
        NumericUpDown45.Value = 1.65
        NumericUpDown43.Increment = 0.05
        NumericUpDown44.Increment = 0.05
        NumericUpDown45.Increment = 0.05
        NumericUpDown43.Maximum = 10
        NumericUpDown44.Maximum = 10
        NumericUpDown45.Maximum = 10
        NumericUpDown43.DecimalPlaces = 2
        NumericUpDown44.DecimalPlaces = 2
        NumericUpDown45.DecimalPlaces = 2

        ' This handler can run for the uncheck of RadioButton4. The selected file may then be
        ' Quotex1, 3 or 4, and its values are checked against this handler's maximum of 10 rather
        ' than 21.
        Dim Dateiname As String = OrtEigeneDateien & "Daten\Quotex1.txt"
        If RadioButton1.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex1.txt"
        If RadioButton4.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex2.txt"
        If RadioButton2.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex3.txt"
        If RadioButton3.Checked = True Then Dateiname = OrtEigeneDateien & "Daten\Quotex4.txt"

        If System.IO.File.Exists(Dateiname) Then
            Dim FILE_NAME As String = Dateiname
            Dim reader As New System.IO.FileStream(FILE_NAME, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sr As New System.IO.StreamReader(reader)
            Try
                ' The line layout and failure behaviour are the same as in the RadioButton3
                ' handler. The first out-of-range or unreadable line leaves the rest at the
                ' two-decimal defaults.
                For i = 1 To 45
                    DirectCast(FindControl("NumericUpDown" & i.ToString, Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
                Next i
                For i = 1 To 15
                    ' As above, only the exact text "0" gives index 0, so a short file ends up
                    ' with index 1 in every remaining combo box.
                    If sr.ReadLine = "0" Then
                        DirectCast(FindControl("ComboBox" & i.ToString, Me), ComboBox).SelectedIndex = 0
                    Else
                        DirectCast(FindControl("ComboBox" & i.ToString, Me), ComboBox).SelectedIndex = 1
                    End If
                Next i
                DirectCast(FindControl("NumericUpDown46", Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
                DirectCast(FindControl("NumericUpDown47", Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
            Catch ex As Exception

            End Try
            ' Closing the reader and then the underlying stream releases the file so it can be
            ' rewritten elsewhere.
            sr.Close()
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list from Tippreihen using AnzahlReihen, Boxgrenze and SystemZahl as they are
    ''' at the moment of the click.
    ''' </summary>
    Private Sub aktualisiere_Click(sender As Object, e As EventArgs) Handles aktualisiere.Click
        ' The list is cleared first so that repeated clicks replace the entries instead of
        ' appending them again.
        ListBox1.Items.Clear()
        ' Cursor.Current is switched back only on the last line, so an exception in the loop
        ' leaves the wait cursor until Windows resets it.
        Cursor.Current = Cursors.WaitCursor
        Dim x As String
        ' The loop stops at Boxgrenze, so the list can hold fewer entries than the count shown below.
        For i As Integer = 1 To AnzahlReihen
            If i > Boxgrenze Then Exit For
            ' x is reset for each row. Without this, every entry would carry the numbers of all
            ' earlier rows.
            x = ""
            Dim j As Integer
            For j = 1 To SystemZahl
                ' Tippreihen is read from index 1 in both dimensions. It must hold at least
                ' min(AnzahlReihen, Boxgrenze) rows and SystemZahl columns, or this indexing
                ' throws. Every number is followed by a space, so x ends with one.
                x = x & Tippreihen(i, j).ToString & " "
            Next
            ' For example, with SystemZahl = 3 and row 7 holding 4, 11 and 19, the item reads
            ' "Nr.: 7 - 4 11 19 " with the trailing space included.
            Me.ListBox1.Items.Add("Nr.: " & i.ToString & " - " & x)
        Next
        ' For example, AnzahlReihen = 350 with Boxgrenze = 200 gives 200 list items, while this
        ' box shows "Anzahl Reihen : 350".
        Me.TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        ' The cursor is restored only if the loop finished without throwing.
        Cursor.Current = Cursors.Default
    End Sub

End Class
