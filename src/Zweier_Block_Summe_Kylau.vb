' The form lists rows of numbers from the two-dimensional array Tippreihen in ListBox1 when the
' aktualisiere button is clicked. Each row is drawn from column indices 1 through SystemZahl. The
' number of rows listed is capped by Boxgrenze. After the list is built, a text box shows the full
' AnzahlReihen count. The handler only reads these shared values and never changes them, so they
' must be filled before the click.
Partial Public Class Zweier_Block_Summe_Kylau
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses; the click handler
    ''' below reads none of them.
    ''' </summary>
    Friend WithEvents TB120 As System.Windows.Forms.TextBox
    Friend WithEvents TB119 As System.Windows.Forms.TextBox
    Friend WithEvents TB118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TB117 As System.Windows.Forms.TextBox
    Friend WithEvents TB116 As System.Windows.Forms.TextBox
    Friend WithEvents TB115 As System.Windows.Forms.TextBox
    Friend WithEvents TB114 As System.Windows.Forms.TextBox
    Friend WithEvents TB113 As System.Windows.Forms.TextBox
    Friend WithEvents TB112 As System.Windows.Forms.TextBox
    Friend WithEvents TB111 As System.Windows.Forms.TextBox
    Friend WithEvents TB110 As System.Windows.Forms.TextBox
    Friend WithEvents TB109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox230 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox233 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox234 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Private Sub aktualisiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktualisiere.Click
        Dim TippText As String

        ' Clearing first keeps repeated clicks from appending a second copy of every row.
        ListBox1.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        For xSpalte As Integer = 1 To AnzahlReihen
            ' Listing stops at whichever bound is smaller: with AnzahlReihen 500 and Boxgrenze
            ' 200, only rows 1 to 200 are listed. Zero or fewer rows leave the list empty.
            If xSpalte > Boxgrenze Then Exit For
            TippText = ""
            ' Every value is followed by a space, so with SystemZahl 3 and values 4, 9 and 17 the
            ' text is "4 9 17 " with a trailing space.
            For SpZahl As Integer = 1 To SystemZahl
                TippText = TippText & Tippreihen(xSpalte, SpZahl).ToString & " "
            Next SpZahl
            ' That row appears as "Nr.: 1 - 4 9 17 ".
            ListBox1.Items.Add("Nr.: " & xSpalte.ToString & " " & "-" & " " & TippText)
        Next

        ' The label shows the full AnzahlReihen even when Boxgrenze has cut the list short.
        TBAnzahlReihen.Text = "Anzahl Reihen : " & AnzahlReihen.ToString
        Cursor.Current = Cursors.Default
    End Sub
End Class
