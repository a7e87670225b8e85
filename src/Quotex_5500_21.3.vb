' Saves the form's current settings to a plain text file in the Daten folder under
' [Global].OrtEigeneDateien, writing one value per line. The radio buttons pick which of five file
' names is used, and the file is rebuilt from scratch on every save. It writes 62 lines in a fixed
' order: 45 numeric values, then 15 combo box indices, then two more numeric values. Because the
' file has no keys, each value's meaning rests only on its line position, so that order must not
' change. Any failure is reported in a message box rather than thrown.
Imports System.IO
Imports System.Media
Imports Microsoft.VisualBasic
Partial Public Class Quotex_5500_21
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Builds the target path, makes sure the folder exists, writes all values and then closes the
    ''' file; every step runs inside one Try block.
    ''' </summary>
    Private Sub Einstellungen_abspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Einstellungen_abspeichern.Click
        Try
            Dim qx As String
            ' Default name, used only when none of the four radio buttons below is checked.
            qx = [Global].OrtEigeneDateien + "Daten\" + "Quotex.txt"
            ' The checks run in sequence, so if several buttons were checked the last match
            ' (RadioButton3) would win. The mapping is not in numeric order: RadioButton4 maps to
            ' Quotex2.txt and RadioButton2 maps to Quotex3.txt.
            If RadioButton1.Checked = True Then qx = [Global].OrtEigeneDateien + "Daten\" + "Quotex1.txt"
            If RadioButton4.Checked = True Then qx = [Global].OrtEigeneDateien + "Daten\" + "Quotex2.txt"
            If RadioButton2.Checked = True Then qx = [Global].OrtEigeneDateien + "Daten\" + "Quotex3.txt"
            If RadioButton3.Checked = True Then qx = [Global].OrtEigeneDateien + "Daten\" + "Quotex4.txt"
            ' FileMode.Create empties an existing file or makes a new one.
            IO.Directory.CreateDirectory([Global].OrtEigeneDateien + "Daten\")
            Dim FileToOpen5 As FileStream = New System.IO.FileStream(qx, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            Dim sw As StreamWriter = New StreamWriter(FileToOpen5)

            sw.WriteLine(NumericUpDown1.Value.ToString)
            sw.WriteLine(NumericUpDown2.Value.ToString)
            sw.WriteLine(NumericUpDown3.Value.ToString)
            sw.WriteLine(NumericUpDown4.Value.ToString)
            sw.WriteLine(NumericUpDown5.Value.ToString)
            sw.WriteLine(NumericUpDown6.Value.ToString)
            sw.WriteLine(NumericUpDown7.Value.ToString)
            sw.WriteLine(NumericUpDown8.Value.ToString)
            sw.WriteLine(NumericUpDown9.Value.ToString)
            sw.WriteLine(NumericUpDown10.Value.ToString)
            sw.WriteLine(NumericUpDown11.Value.ToString)
            sw.WriteLine(NumericUpDown12.Value.ToString)
            sw.WriteLine(NumericUpDown13.Value.ToString)
            sw.WriteLine(NumericUpDown14.Value.ToString)
            sw.WriteLine(NumericUpDown15.Value.ToString)
            sw.WriteLine(NumericUpDown16.Value.ToString)
            sw.WriteLine(NumericUpDown17.Value.ToString)
            sw.WriteLine(NumericUpDown18.Value.ToString)
            sw.WriteLine(NumericUpDown19.Value.ToString)
            sw.WriteLine(NumericUpDown20.Value.ToString)
            sw.WriteLine(NumericUpDown21.Value.ToString)
            sw.WriteLine(NumericUpDown22.Value.ToString)
            sw.WriteLine(NumericUpDown23.Value.ToString)
            sw.WriteLine(NumericUpDown24.Value.ToString)
            sw.WriteLine(NumericUpDown25.Value.ToString)
            sw.WriteLine(NumericUpDown26.Value.ToString)
            sw.WriteLine(NumericUpDown27.Value.ToString)
            sw.WriteLine(NumericUpDown28.Value.ToString)
            sw.WriteLine(NumericUpDown29.Value.ToString)
            sw.WriteLine(NumericUpDown30.Value.ToString)
            sw.WriteLine(NumericUpDown31.Value.ToString)
            sw.WriteLine(NumericUpDown32.Value.ToString)
            sw.WriteLine(NumericUpDown33.Value.ToString)
            sw.WriteLine(NumericUpDown34.Value.ToString)
            sw.WriteLine(NumericUpDown35.Value.ToString)
            sw.WriteLine(NumericUpDown36.Value.ToString)
            sw.WriteLine(NumericUpDown37.Value.ToString)
            sw.WriteLine(NumericUpDown38.Value.ToString)
            sw.WriteLine(NumericUpDown39.Value.ToString)
            sw.WriteLine(NumericUpDown40.Value.ToString)
            sw.WriteLine(NumericUpDown41.Value.ToString)
            sw.WriteLine(NumericUpDown42.Value.ToString)
            sw.WriteLine(NumericUpDown43.Value.ToString)
            sw.WriteLine(NumericUpDown44.Value.ToString)
            sw.WriteLine(NumericUpDown45.Value.ToString)
            ' SelectedIndex is written as an integer. A combo box with no selection writes "-1".
            sw.WriteLine(ComboBox1.SelectedIndex.ToString)
            sw.WriteLine(ComboBox2.SelectedIndex.ToString)
            sw.WriteLine(ComboBox3.SelectedIndex.ToString)
            sw.WriteLine(ComboBox4.SelectedIndex.ToString)
            sw.WriteLine(ComboBox5.SelectedIndex.ToString)
            sw.WriteLine(ComboBox6.SelectedIndex.ToString)
            sw.WriteLine(ComboBox7.SelectedIndex.ToString)
            sw.WriteLine(ComboBox8.SelectedIndex.ToString)
            sw.WriteLine(ComboBox9.SelectedIndex.ToString)
            sw.WriteLine(ComboBox10.SelectedIndex.ToString)
            sw.WriteLine(ComboBox11.SelectedIndex.ToString)
            sw.WriteLine(ComboBox12.SelectedIndex.ToString)
            sw.WriteLine(ComboBox13.SelectedIndex.ToString)
            sw.WriteLine(ComboBox14.SelectedIndex.ToString)
            sw.WriteLine(ComboBox15.SelectedIndex.ToString)

            sw.WriteLine(NumericUpDown46.Value.ToString)
            sw.WriteLine(NumericUpDown47.Value.ToString)

            ' Closing the writer flushes its buffered text to the file; without that step the file
            ' can stay empty or incomplete.
            sw.Close()
            FileToOpen5.Close()

        Catch ex As Exception
            ' ex.ToString includes the exception type and stack trace, so the user sees the full
            ' technical text after the German prefix.
            MsgBox("Es ist ein Fehler aufgetreten:" + ex.ToString)
        End Try
    End Sub

End Class
