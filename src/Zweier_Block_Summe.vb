' A Windows Forms form holding text boxes, check boxes, numeric up-down fields and labels, plus
' one click handler that refreshes a list box from the shared [Global] state. The handler reads
' the row count, the display limit Boxgrenze, the numbers per row SystemZahl and the table
' Tippreihen. It lists at most Boxgrenze rows, then shows the full row count in a text box.
Partial Public Class Zweier_Block_Summe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses on this form bind directly to these controls' events.
    ''' </summary>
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

    Private Sub aktualisiere_Click(sender As System.Object, e As System.EventArgs) Handles aktualisiere.Click
        ' Clearing first means repeated clicks rebuild the list instead of appending duplicate
        ' entries.
        ListBox1.Items.Clear()
        ' The wait cursor stays until the reset at the end of this handler.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor ' Mauszeiger umstellen

        Dim i, k As Integer
        Dim cTmp As String

        ' Rows are indexed from 1, and the loop runs zero times when AnzahlReihen is 0 or less,
        ' leaving the list empty.
        For i = 1 To [Global].AnzahlReihen
            ' Caps the list at Boxgrenze entries: with 500 rows and Boxgrenze 200, only rows 1 to
            ' 200 are added.
            If i > [Global].Boxgrenze Then
                Exit For
            Else
                cTmp = ""
                ' Tippreihen is read with column indexes 1 through SystemZahl.
                For k = 1 To [Global].SystemZahl
                    ' Every number gets a trailing space: row values 4, 7, 19 give "4 7 19 ".
                    cTmp = cTmp + [Global].Tippreihen(i, k).ToString + " "
                Next
                ' Produces entries such as "Nr.: 1 - 4 7 19 ".
                Me.ListBox1.Items.Add("Nr.: " + i.ToString + " - " + cTmp)
            End If
        Next

        ' Shows the full AnzahlReihen, which can exceed the number of entries listed when the
        ' Boxgrenze cap applies.
        Me.TBAnzahlReihen.Text = "Anzahl Reihen : " + [Global].AnzahlReihen.ToString
        Cursor.Current = Cursors.Default ' Mauszeiger zurückstellen
    End Sub

End Class
