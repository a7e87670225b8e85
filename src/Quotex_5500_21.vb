' Switches a form's 45 numeric inputs between two value schemes and then restores saved settings
' from a text file. Each handler first applies its scheme to fifteen groups of three controls:
' decimals stepped by 0.05 up to 10, or whole numbers stepped by 1 up to 500. It then picks one of
' four files according to which radio button is checked and overwrites the defaults line by line.
' Both handlers read the same positional layout: 45 numeric lines, 15 combo-box flags, then two
' more numeric lines. The defaults must be set first, because a load that stops partway leaves
' every control not yet reached on them.
Imports System.IO

Partial Public Class Quotex_5500_21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each run of three controls (1–3, 4–6 and so on) forms a group that both handlers give the
    ''' same three defaults. The loaders also look controls up by the name "NumericUpDown" plus a
    ''' number, so that naming pattern has to be kept for the file values to reach them.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents NumericUpDown5 As NumericUpDown
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents NumericUpDown12 As NumericUpDown
    Friend WithEvents NumericUpDown13 As NumericUpDown
    Friend WithEvents NumericUpDown14 As NumericUpDown
    Friend WithEvents NumericUpDown15 As NumericUpDown
    Friend WithEvents NumericUpDown16 As NumericUpDown
    Friend WithEvents NumericUpDown17 As NumericUpDown
    Friend WithEvents NumericUpDown18 As NumericUpDown
    Friend WithEvents NumericUpDown19 As NumericUpDown
    Friend WithEvents NumericUpDown20 As NumericUpDown
    Friend WithEvents NumericUpDown21 As NumericUpDown
    Friend WithEvents NumericUpDown22 As NumericUpDown
    Friend WithEvents NumericUpDown23 As NumericUpDown
    Friend WithEvents NumericUpDown24 As NumericUpDown
    Friend WithEvents NumericUpDown25 As NumericUpDown
    Friend WithEvents NumericUpDown26 As NumericUpDown
    Friend WithEvents NumericUpDown27 As NumericUpDown
    Friend WithEvents NumericUpDown28 As NumericUpDown
    Friend WithEvents NumericUpDown29 As NumericUpDown
    Friend WithEvents NumericUpDown30 As NumericUpDown
    Friend WithEvents NumericUpDown31 As NumericUpDown
    Friend WithEvents NumericUpDown32 As NumericUpDown
    Friend WithEvents NumericUpDown33 As NumericUpDown
    Friend WithEvents NumericUpDown34 As NumericUpDown
    Friend WithEvents NumericUpDown35 As NumericUpDown
    Friend WithEvents NumericUpDown36 As NumericUpDown
    Friend WithEvents NumericUpDown37 As NumericUpDown
    Friend WithEvents NumericUpDown38 As NumericUpDown
    Friend WithEvents NumericUpDown39 As NumericUpDown
    Friend WithEvents NumericUpDown40 As NumericUpDown
    Friend WithEvents NumericUpDown41 As NumericUpDown
    Friend WithEvents NumericUpDown42 As NumericUpDown

    ''' <summary>
    ''' CheckedChanged is raised when RadioButton1 becomes unchecked as well as when it becomes
    ''' checked, and the body does not test which one happened. Leaving this button therefore also
    ''' resets every control to the decimal defaults, and then reads the file for whichever button
    ''' is checked at that moment.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        ' Value is assigned before Maximum here. This works because 2.05, 2 and 1.65 lie below
        ' both ceilings the handlers use, 10 and 500, so no assignment falls outside the range
        ' still in force from the other scheme.
        NumericUpDown1.Value = 2.05
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 1.65

        ' A step of 0.05 with two decimal places means one click on the up arrow takes 2.05 to
        ' 2.10 and 1.65 to 1.70.
        NumericUpDown1.Increment = 0.05
        NumericUpDown2.Increment = 0.05
        NumericUpDown3.Increment = 0.05

        ' All three values are already under 10, so lowering the ceiling to 10 leaves them
        ' unchanged. Any value read from the file later that is above 10 will be rejected by the
        ' control.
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

        ' The last group, controls 43 to 45, receives the same defaults, so all 45 controls the
        ' loader fills start from a known value.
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

        ' The path is built by plain concatenation, so OrtEigeneDateien has to end with a
        ' directory separator. Quotex1.txt is used when none of the tested buttons is checked.
        Dim Fil As String = OrtEigeneDateien + "Daten\Quotex1.txt"
        ' Each test overwrites Fil, so if more than one button reported Checked, the last matching
        ' test wins. The mapping is not in button order: RadioButton1 goes to file 1, RadioButton4
        ' to 2, RadioButton2 to 3 and RadioButton3 to 4.
        If RadioButton1.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex1.txt"
        If RadioButton4.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex2.txt"
        If RadioButton2.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex3.txt"
        If RadioButton3.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex4.txt"
        ' When no file exists, the defaults set above stay as the final values. Only the reads
        ' below sit inside the Try; opening the stream does not.
        If IO.File.Exists(Fil) = True Then
            Dim fs As New FileStream(Fil, FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(fs)
            Try
                For i = 1 To 45
                    ' The string from ReadLine is converted to Decimal implicitly. A line that is
                    ' not a number throws, and so does one outside the control's current range,
                    ' for example 12 while Maximum is 10. The empty Catch then ends the whole
                    ' load, leaving earlier controls on file values and later ones on their
                    ' defaults.
                    CType(FindControl("NumericUpDown" + i.ToString, Me), NumericUpDown).Value = sr.ReadLine
                Next
                For i = 1 To 15
                    ' Only a line that is exactly "0" selects the first item. Any other text
                    ' selects the second, including an empty line or a line past the end of the
                    ' file, which VB compares as an empty string. Each ComboBox therefore needs at
                    ' least two items.
                    If sr.ReadLine = "0" Then CType(FindControl("ComboBox" + i.ToString, Me), ComboBox).SelectedIndex = 0 Else CType(FindControl("ComboBox" + i.ToString, Me), ComboBox).SelectedIndex = 1
                Next
                ' NumericUpDown46 and NumericUpDown47 get no defaults in this handler, so if the
                ' load stops earlier they keep whatever value they already had.
                CType(FindControl("NumericUpDown46", Me), NumericUpDown).Value = sr.ReadLine
                CType(FindControl("NumericUpDown47", Me), NumericUpDown).Value = sr.ReadLine
            Catch ex As Exception
            End Try
            ' The reader and stream are closed after the Try whether the load finished or stopped
            ' on an exception, since every exception from the reads is caught. The file is
            ' released in both cases.
            sr.Close()
            fs.Close()
        End If

    End Sub

    ''' <summary>
    ''' Applies the whole-number scheme: steps of 1, no decimals, a ceiling of 500, and 200, 175 and
    ''' 125 as each group's defaults. Like the handler above, it also runs when the button is
    ''' unchecked and then loads the file for whichever button is checked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

        ' Maximum is raised to 500 before Value is set. Coming from the decimal scheme the ceiling
        ' is still 10, and assigning 200 under it would throw before the rest of the handler ran.
        NumericUpDown1.Maximum = 500
        NumericUpDown2.Maximum = 500
        NumericUpDown3.Maximum = 500
        NumericUpDown1.Value = 200
        NumericUpDown2.Value = 175
        NumericUpDown3.Value = 125
        ' An increment of 1 with no decimal places means one click moves 200 to 201, where the
        ' decimal scheme would have added only 0.05.
        NumericUpDown1.Increment = 1
        NumericUpDown2.Increment = 1
        NumericUpDown3.Increment = 1
        NumericUpDown1.DecimalPlaces = 0
        NumericUpDown2.DecimalPlaces = 0
        NumericUpDown3.DecimalPlaces = 0

        NumericUpDown4.Maximum = 500
        NumericUpDown5.Maximum = 500
        NumericUpDown6.Maximum = 500
        NumericUpDown4.Value = 200
        NumericUpDown5.Value = 175
        NumericUpDown6.Value = 125
        NumericUpDown4.Increment = 1
        NumericUpDown5.Increment = 1
        NumericUpDown6.Increment = 1
        NumericUpDown4.DecimalPlaces = 0
        NumericUpDown5.DecimalPlaces = 0
        NumericUpDown6.DecimalPlaces = 0

        NumericUpDown7.Maximum = 500
        NumericUpDown8.Maximum = 500
        NumericUpDown9.Maximum = 500
        NumericUpDown7.Value = 200
        NumericUpDown8.Value = 175
        NumericUpDown9.Value = 125
        NumericUpDown7.Increment = 1
        NumericUpDown8.Increment = 1
        NumericUpDown9.Increment = 1
        NumericUpDown7.DecimalPlaces = 0
        NumericUpDown8.DecimalPlaces = 0
        NumericUpDown9.DecimalPlaces = 0

        NumericUpDown10.Maximum = 500
        NumericUpDown11.Maximum = 500
        NumericUpDown12.Maximum = 500
        NumericUpDown10.Value = 200
        NumericUpDown11.Value = 175
        NumericUpDown12.Value = 125
        NumericUpDown10.Increment = 1
        NumericUpDown11.Increment = 1
        NumericUpDown12.Increment = 1
        NumericUpDown10.DecimalPlaces = 0
        NumericUpDown11.DecimalPlaces = 0
        NumericUpDown12.DecimalPlaces = 0

        NumericUpDown13.Maximum = 500
        NumericUpDown14.Maximum = 500
        NumericUpDown15.Maximum = 500
        NumericUpDown13.Value = 200
        NumericUpDown14.Value = 175
        NumericUpDown15.Value = 125
        NumericUpDown13.Increment = 1
        NumericUpDown14.Increment = 1
        NumericUpDown15.Increment = 1
        NumericUpDown13.DecimalPlaces = 0
        NumericUpDown14.DecimalPlaces = 0
        NumericUpDown15.DecimalPlaces = 0

        NumericUpDown16.Maximum = 500
        NumericUpDown17.Maximum = 500
        NumericUpDown18.Maximum = 500
        NumericUpDown16.Value = 200
        NumericUpDown17.Value = 175
        NumericUpDown18.Value = 125
        NumericUpDown16.Increment = 1
        NumericUpDown17.Increment = 1
        NumericUpDown18.Increment = 1
        NumericUpDown16.DecimalPlaces = 0
        NumericUpDown17.DecimalPlaces = 0
        NumericUpDown18.DecimalPlaces = 0

        NumericUpDown19.Maximum = 500
        NumericUpDown20.Maximum = 500
        NumericUpDown21.Maximum = 500
        NumericUpDown19.Value = 200
        NumericUpDown20.Value = 175
        NumericUpDown21.Value = 125
        NumericUpDown19.Increment = 1
        NumericUpDown20.Increment = 1
        NumericUpDown21.Increment = 1
        NumericUpDown19.DecimalPlaces = 0
        NumericUpDown20.DecimalPlaces = 0
        NumericUpDown21.DecimalPlaces = 0

        NumericUpDown22.Maximum = 500
        NumericUpDown23.Maximum = 500
        NumericUpDown24.Maximum = 500
        NumericUpDown22.Value = 200
        NumericUpDown23.Value = 175
        NumericUpDown24.Value = 125
        NumericUpDown22.Increment = 1
        NumericUpDown23.Increment = 1
        NumericUpDown24.Increment = 1
        NumericUpDown22.DecimalPlaces = 0
        NumericUpDown23.DecimalPlaces = 0
        NumericUpDown24.DecimalPlaces = 0

        NumericUpDown25.Maximum = 500
        NumericUpDown26.Maximum = 500
        NumericUpDown27.Maximum = 500
        NumericUpDown25.Value = 200
        NumericUpDown26.Value = 175
        NumericUpDown27.Value = 125
        NumericUpDown25.Increment = 1
        NumericUpDown26.Increment = 1
        NumericUpDown27.Increment = 1
        NumericUpDown25.DecimalPlaces = 0
        NumericUpDown26.DecimalPlaces = 0
        NumericUpDown27.DecimalPlaces = 0

        NumericUpDown28.Maximum = 500
        NumericUpDown29.Maximum = 500
        NumericUpDown30.Maximum = 500
        NumericUpDown28.Value = 200
        NumericUpDown29.Value = 175
        NumericUpDown30.Value = 125
        NumericUpDown28.Increment = 1
        NumericUpDown29.Increment = 1
        NumericUpDown30.Increment = 1
        NumericUpDown28.DecimalPlaces = 0
        NumericUpDown29.DecimalPlaces = 0
        NumericUpDown30.DecimalPlaces = 0

        NumericUpDown31.Maximum = 500
        NumericUpDown32.Maximum = 500
        NumericUpDown33.Maximum = 500
        NumericUpDown31.Value = 200
        NumericUpDown32.Value = 175
        NumericUpDown33.Value = 125
        NumericUpDown31.Increment = 1
        NumericUpDown32.Increment = 1
        NumericUpDown33.Increment = 1
        NumericUpDown31.DecimalPlaces = 0
        NumericUpDown32.DecimalPlaces = 0
        NumericUpDown33.DecimalPlaces = 0

        NumericUpDown34.Maximum = 500
        NumericUpDown35.Maximum = 500
        NumericUpDown36.Maximum = 500
        NumericUpDown34.Value = 200
        NumericUpDown35.Value = 175
        NumericUpDown36.Value = 125
        NumericUpDown34.Increment = 1
        NumericUpDown35.Increment = 1
        NumericUpDown36.Increment = 1
        NumericUpDown34.DecimalPlaces = 0
        NumericUpDown35.DecimalPlaces = 0
        NumericUpDown36.DecimalPlaces = 0

        NumericUpDown37.Maximum = 500
        NumericUpDown38.Maximum = 500
        NumericUpDown39.Maximum = 500
        NumericUpDown37.Value = 200
        NumericUpDown38.Value = 175
        NumericUpDown39.Value = 125
        NumericUpDown37.Increment = 1
        NumericUpDown38.Increment = 1
        NumericUpDown39.Increment = 1
        NumericUpDown37.DecimalPlaces = 0
        NumericUpDown38.DecimalPlaces = 0
        NumericUpDown39.DecimalPlaces = 0

        NumericUpDown42.Increment = 1

        NumericUpDown40.Maximum = 500
        NumericUpDown41.Maximum = 500
        NumericUpDown42.Maximum = 500
        NumericUpDown40.Value = 200
        NumericUpDown41.Value = 175
        NumericUpDown42.Value = 125
        NumericUpDown40.Increment = 1
        NumericUpDown41.Increment = 1
        NumericUpDown42.Increment = 1
        NumericUpDown40.DecimalPlaces = 0
        NumericUpDown41.DecimalPlaces = 0
        NumericUpDown42.DecimalPlaces = 0

        ' Group 43 to 45 follows the same order, ceiling first, so a control still at the decimal
        ' ceiling of 10 can accept 200.
        NumericUpDown43.Maximum = 500
        NumericUpDown44.Maximum = 500
        NumericUpDown45.Maximum = 500
        NumericUpDown43.Value = 200
        NumericUpDown44.Value = 175
        NumericUpDown45.Value = 125
        NumericUpDown43.Increment = 1
        NumericUpDown44.Increment = 1
        NumericUpDown45.Increment = 1
        NumericUpDown43.DecimalPlaces = 0
        NumericUpDown44.DecimalPlaces = 0
        NumericUpDown45.DecimalPlaces = 0

        ' File selection is the same as in the decimal handler, so both schemes read the same four
        ' files. Only the ceiling differs: a stored 200 loads fully here, but would stop the load
        ' under the decimal scheme's ceiling of 10.
        Dim Fil As String = OrtEigeneDateien + "Daten\Quotex1.txt"
        If RadioButton1.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex1.txt"
        If RadioButton4.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex2.txt"
        If RadioButton2.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex3.txt"
        If RadioButton3.Checked = True Then Fil = OrtEigeneDateien + "Daten\Quotex4.txt"
        If IO.File.Exists(Fil) = True Then
            Dim fs As New FileStream(Fil, FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(fs)
            Try
                ' Same positional layout as the decimal handler: 45 numeric lines, 15 flag lines,
                ' then two more numeric lines. Here values up to 500 pass the range check.
                For i = 1 To 45
                    CType(FindControl("NumericUpDown" + i.ToString, Me), NumericUpDown).Value = sr.ReadLine
                Next
                For i = 1 To 15
                    ' Flags are decoded as in the decimal handler: exactly "0" gives index 0, and
                    ' anything else gives index 1.
                    If sr.ReadLine = "0" Then CType(FindControl("ComboBox" + i.ToString, Me), ComboBox).SelectedIndex = 0 Else CType(FindControl("ComboBox" + i.ToString, Me), ComboBox).SelectedIndex = 1
                Next
                ' The last two lines fill NumericUpDown46 and NumericUpDown47, which this handler
                ' also leaves without defaults.
                CType(FindControl("NumericUpDown46", Me), NumericUpDown).Value = sr.ReadLine
                CType(FindControl("NumericUpDown47", Me), NumericUpDown).Value = sr.ReadLine
            Catch ex As Exception
            End Try
            ' Closing runs after both a complete and an aborted read, because every exception from
            ' the reads is caught above.
            sr.Close()
            fs.Close()
        End If

    End Sub

End Class
