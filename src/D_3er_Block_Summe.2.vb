' Refills the list box, when the update button is clicked, with the rows held in Tippreihen, each
' as a numbered line of its SystemZahl values, and shows the row count.
Partial Public Class D_3er_Block_Summe
    Inherits System.Windows.Forms.Form

    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click

        ListBox1.Items.Clear()

        Cursor.Current = Cursors.WaitCursor

        Dim zeile As String
        Dim Azeilen As Integer
        Dim Spalte As Integer


        For Azeilen = 1 To AnzahlReihen
            ' Caps the listing at Boxgrenze rows, so the text box can report more rows than are
            ' shown.
            If Azeilen > Boxgrenze Then Exit For
            zeile = ""
            For Spalte = 1 To SystemZahl
                ' Each value is followed by a space, so three values 4, 7 and 9 give "4 7 9 ".
                zeile = zeile + Tippreihen(Azeilen, Spalte).ToString + " "
            Next Spalte
            ListBox1.Items.Add("Nr.: " + Azeilen.ToString + " - " + zeile)
        Next Azeilen

        TBAnzahlReihen.Text = "Anzahl Reihen : " + AnzahlReihen.ToString

        Cursor.Current = Cursors.Default
    End Sub


End Class
