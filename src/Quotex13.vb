Imports System.IO

Partial Public Class Quotex13

    ''' <summary>
    ''' Lays the values saved with "S" over the designer's: the odds, the filter values and the
    ''' aktiv boxes.
    ''' </summary>
    Private Sub Quotex13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Dateiname As String = OrtEigeneDateien & "Daten\Quotex13.txt"
        If File.Exists(Dateiname) Then
            ' The file is opened read-only and read line by line through the StreamReader.
            Dim reader As New FileStream(Dateiname, FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(reader)
            Try
                ' The 61 numbers come first, then the 11 ticks, in the same order Button2 writes
                ' them.
                For i = 1 To 61
                    ' The conversion uses the current culture, like Value.ToString in the save. A
                    ' line that cannot be converted, or a value outside the field's range, throws
                    ' and ends the reading silently; the remaining fields keep their designer
                    ' values.
                    DirectCast(FindControl("NumericUpDown" & i.ToString, Me), NumericUpDown).Value = CType(sr.ReadLine, Decimal)
                Next i
                For i = 1 To 11
                    ' Any line other than "True", including the Nothing that ReadLine returns past
                    ' the end of the file, leaves the box unchecked without an error.
                    DirectCast(FindControl("CheckBox" & i.ToString, Me), CheckBox).Checked = (sr.ReadLine = "True")
                Next i
            Catch ex As Exception

            End Try
            ' Both are closed after the Try, so the file is released even when reading stopped
            ' early.
            sr.Close()
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' "S": writes the 61 number fields and the 11 aktiv boxes, one value per line, in the order
    ''' the form's Load reads them back.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            IO.Directory.CreateDirectory(OrtEigeneDateien & "Daten\")
            ' FileMode.Create empties an existing file before writing.
            Dim FileToOpen5 As New FileStream(OrtEigeneDateien & "Daten\Quotex13.txt", FileMode.Create, FileAccess.Write)
            Dim sw As New StreamWriter(FileToOpen5)
            For i = 1 To 61
                sw.WriteLine(DirectCast(FindControl("NumericUpDown" & i.ToString, Me), NumericUpDown).Value.ToString)
            Next i
            For i = 1 To 11
                sw.WriteLine(DirectCast(FindControl("CheckBox" & i.ToString, Me), CheckBox).Checked.ToString)
            Next i
            sw.Close()
            FileToOpen5.Close()
        Catch ex As Exception
            MsgBox("Es ist ein Fehler aufgetreten:" + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the rows of Tippreihen as "Nr.: i - " followed by the tips, up to Boxgrenze rows,
    ''' while the count text always shows the full AnzahlReihen.
    ''' </summary>
    Private Sub aktualisiere_Click(sender As Object, e As EventArgs) Handles aktualisiere.Click
        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        Dim x As String
        For i As Integer = 1 To AnzahlReihen
            ' Leaving the loop at Boxgrenze caps the list; rows beyond it are neither listed nor
            ' read.
            If i > Boxgrenze Then Exit For
            x = ""
            Dim j As Integer
            For j = 1 To SystemZahl
                x = x & Tippreihen(i, j).ToString & " "
            Next
            Me.ListBox1.Items.Add("Nr.: " & i.ToString & " - " & x)
        Next
        Me.TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

End Class
