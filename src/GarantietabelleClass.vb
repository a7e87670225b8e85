' Adjusts a Windows form so that only as many input fields show as the shared value
' [Global].SystemZahl calls for. Formularoptik reads that value and, for each level from 4 to 15,
' hides one box from TextBox4 to TextBox15 plus a group of three boxes from TextBox27 to TextBox62
' when SystemZahl is below that level. The method only ever sets Visible to False and never back
' to True. So the result depends on the boxes starting out visible and on SystemZahl being set
' before the call.
Partial Public Class Garantietabelle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox4 to TextBox15 are declared WithEvents so handlers can bind to their events;
    ''' Formularoptik hides each one when SystemZahl is below the number in its name.
    ''' </summary>
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each threshold n from 4 to 15 hides the three boxes numbered 3n+15 to 3n+17 and the box
    ''' numbered n. For example, SystemZahl = 6 leaves the boxes for levels 4, 5 and 6 alone and
    ''' hides TextBox7 to TextBox15 and TextBox36 to TextBox62. A value of 15 or more hides nothing
    ''' here, and 3 or less hides every box listed.
    ''' </summary>
    Public Sub Formularoptik()
        '****************************************************************************************************
        'Setzen weiterer Felder Invisible.   
        If [Global].SystemZahl < 4 Then TextBox27.Visible = False
        If [Global].SystemZahl < 4 Then TextBox28.Visible = False
        If [Global].SystemZahl < 4 Then TextBox29.Visible = False

        ' Each group's threshold is one above the previous group's, so a lower SystemZahl also
        ' meets every later condition and hides all higher groups too.
        If [Global].SystemZahl < 5 Then TextBox30.Visible = False
        If [Global].SystemZahl < 5 Then TextBox31.Visible = False
        If [Global].SystemZahl < 5 Then TextBox32.Visible = False

        If [Global].SystemZahl < 6 Then TextBox33.Visible = False
        If [Global].SystemZahl < 6 Then TextBox34.Visible = False
        If [Global].SystemZahl < 6 Then TextBox35.Visible = False

        If [Global].SystemZahl < 7 Then TextBox36.Visible = False
        If [Global].SystemZahl < 7 Then TextBox37.Visible = False
        If [Global].SystemZahl < 7 Then TextBox38.Visible = False

        If [Global].SystemZahl < 8 Then TextBox39.Visible = False
        If [Global].SystemZahl < 8 Then TextBox40.Visible = False
        If [Global].SystemZahl < 8 Then TextBox41.Visible = False

        If [Global].SystemZahl < 9 Then TextBox42.Visible = False
        If [Global].SystemZahl < 9 Then TextBox43.Visible = False
        If [Global].SystemZahl < 9 Then TextBox44.Visible = False

        If [Global].SystemZahl < 10 Then TextBox45.Visible = False
        If [Global].SystemZahl < 10 Then TextBox46.Visible = False
        If [Global].SystemZahl < 10 Then TextBox47.Visible = False

        If [Global].SystemZahl < 11 Then TextBox48.Visible = False
        If [Global].SystemZahl < 11 Then TextBox49.Visible = False
        If [Global].SystemZahl < 11 Then TextBox50.Visible = False

        If [Global].SystemZahl < 12 Then TextBox51.Visible = False
        If [Global].SystemZahl < 12 Then TextBox52.Visible = False
        If [Global].SystemZahl < 12 Then TextBox53.Visible = False

        If [Global].SystemZahl < 13 Then TextBox54.Visible = False
        If [Global].SystemZahl < 13 Then TextBox55.Visible = False
        If [Global].SystemZahl < 13 Then TextBox56.Visible = False

        If [Global].SystemZahl < 14 Then TextBox57.Visible = False
        If [Global].SystemZahl < 14 Then TextBox58.Visible = False
        If [Global].SystemZahl < 14 Then TextBox59.Visible = False

        ' The last group, TextBox60 to TextBox62, stays visible only when SystemZahl is 15 or
        ' more.
        If [Global].SystemZahl < 15 Then TextBox60.Visible = False
        If [Global].SystemZahl < 15 Then TextBox61.Visible = False
        If [Global].SystemZahl < 15 Then TextBox62.Visible = False

        ' These are the same thresholds applied to the single boxes, so each TextBox n disappears
        ' together with the three-box group of the same level.
        If [Global].SystemZahl < 4 Then TextBox4.Visible = False
        If [Global].SystemZahl < 5 Then TextBox5.Visible = False
        If [Global].SystemZahl < 6 Then TextBox6.Visible = False
        If [Global].SystemZahl < 7 Then TextBox7.Visible = False
        If [Global].SystemZahl < 8 Then TextBox8.Visible = False
        If [Global].SystemZahl < 9 Then TextBox9.Visible = False
        If [Global].SystemZahl < 10 Then TextBox10.Visible = False
        If [Global].SystemZahl < 11 Then TextBox11.Visible = False
        If [Global].SystemZahl < 12 Then TextBox12.Visible = False
        If [Global].SystemZahl < 13 Then TextBox13.Visible = False
        If [Global].SystemZahl < 14 Then TextBox14.Visible = False
        If [Global].SystemZahl < 15 Then TextBox15.Visible = False

    End Sub

End Class
