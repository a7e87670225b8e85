Partial Public Class Tippumbau

    ''' <summary>
    ''' Counts, for each match, how many rows carry tip 1, 0 and 2, and lists the first Boxgrenze
    ''' rows.
    ''' </summary>
    Private Sub Tippumbau_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i, k As Integer
        Dim sTemp As String
        ' Feld(k, tip) is indexed by match 1 to 15 and by tip. It is a new zeroed array on every
        ' call, so a refresh counts from scratch.
        Dim Feld(15, 2) As Integer

        Cursor.Current = Cursors.WaitCursor
        ListBox1.Items.Clear()

        For i = 1 To AnzahlReihen
            For k = 1 To SystemZahl
                ' A tip other than 0, 1 or 2 is counted nowhere.
                If Tippreihen(i, k) = 1 Then Feld(k, 1) += 1
                If Tippreihen(i, k) = 0 Then Feld(k, 0) += 1
                If Tippreihen(i, k) = 2 Then Feld(k, 2) += 1
            Next

            If i <= Boxgrenze Then
                sTemp = ""
                For k = 1 To SystemZahl
                    sTemp = sTemp & Tippreihen(i, k).ToString & " "
                Next k
                ListBox1.Items.Add("Nr.: " & i.ToString & " - " & sTemp)
            End If
        Next i

        ' Match k shows its counts of 1, 0 and 2 in TextBox(15 + 3k) to TextBox(17 + 3k).
        For k = 1 To 15
            ' Example: match 1 fills TextBox18, 19 and 20, and match 15 fills TextBox60, 61 and
            ' 62. Matches beyond SystemZahl show 0.
            FindControl("TextBox" & (3 * k + 15).ToString, Me).Text = Feld(k, 1).ToString
            FindControl("TextBox" & (3 * k + 16).ToString, Me).Text = Feld(k, 0).ToString
            FindControl("TextBox" & (3 * k + 17).ToString, Me).Text = Feld(k, 2).ToString
        Next k

        TextBox17.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        Formularoptik()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub aktualisiere_Click(sender As Object, e As EventArgs) Handles aktualisiere.Click
        ' Refresh simply reruns the Load, which clears the list and recounts.
        Tippumbau_Load(sender, e)
    End Sub

End Class
