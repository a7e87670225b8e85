' Rewrites rows of tips whose values are 0, 1 or 2. The button handler copies each row of
' Tippreihen into Tippreihen2 and replaces each tip of games 1 to 15 with the value picked for
' that game and tip in a grid of radio buttons. It lists the first SystemZahl columns of every new
' row in ListBox2 and stores the row count in AnzahlReihen2. Formularoptik hides the per-game text
' boxes, picture boxes and panels of games 4 to 15 that lie above SystemZahl, and it never hides
' those of games 1 to 3. Both methods read the class-level fields AnzahlReihen, SystemZahl and
' Tippreihen, so those must be filled before either runs. Tippreihen2 is indexed up to row
' AnzahlReihen and column 15.
Imports System.IO.Compression
Imports System.Media
Imports System.Windows.Forms
Imports System.Data.SqlClient

Partial Public Class Tippumbau
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds all remapped rows in one pass over rows 1 to AnzahlReihen. The replacement table is
    ''' read from the radio buttons inside the row loop, so it is refilled for every row. It comes
    ''' out the same each time because the loop runs on the UI thread and no button can change while
    ''' it runs.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        ' Row index into Tippreihen and Tippreihen2, counted from 1.
        Dim a3 As Integer
        ' Starts at 0 by Visual Basic default and grows by one per row. After the loop it equals
        ' AnzahlReihen, or 0 when AnzahlReihen is below 1.
        Dim z2 As Integer
        ' Column index used only when building the display text of a row.
        Dim zz2 As Integer

        ' Reset to empty for each row before its columns are appended.
        Dim UmbauString As String

        ' Umbau(game, tip) holds the replacement for an original tip 0, 1 or 2 in games 1 to 15,
        ' and row 0 is never used. An entry whose trio of buttons is all unchecked keeps the
        ' default 0, so that tip is rewritten to 0. For example, Umbau(3, 1) = 2 turns every 1 in
        ' game 3 into 2.
        Dim Umbau(15, 2) As Integer

        ' Shows the wait cursor while the rows are rebuilt and listed. It is set back only after
        ' the loop has finished.
        Cursor.Current = Cursors.WaitCursor
        ' Clearing first means a second click replaces the earlier output instead of appending to
        ' it.
        ListBox2.Items.Clear()



        ' When AnzahlReihen is 0 or less the body never runs, the list stays empty and the count
        ' becomes 0.
        For a3 = 1 To AnzahlReihen
            ' Each game has nine buttons in three trios. The first trio sets the replacement for
            ' tip 1 to 1, 0 or 2, the second does the same for tip 0, and the third for tip 2. If
            ' more than one button of a trio were checked, the later test would win, because it
            ' overwrites the same entry.
            If RadioButton1.Checked = True Then Umbau(1, 1) = 1
            If RadioButton2.Checked = True Then Umbau(1, 1) = 0
            If RadioButton3.Checked = True Then Umbau(1, 1) = 2
            If RadioButton4.Checked = True Then Umbau(1, 0) = 1
            If RadioButton5.Checked = True Then Umbau(1, 0) = 0
            If RadioButton6.Checked = True Then Umbau(1, 0) = 2
            If RadioButton7.Checked = True Then Umbau(1, 2) = 1
            If RadioButton8.Checked = True Then Umbau(1, 2) = 0
            If RadioButton9.Checked = True Then Umbau(1, 2) = 2

            ' Game 2 uses RadioButton10 to 18 in the same order. In general, game g uses buttons
            ' 9g−8 to 9g, so game 15 ends at RadioButton135.
            If RadioButton10.Checked = True Then Umbau(2, 1) = 1
            If RadioButton11.Checked = True Then Umbau(2, 1) = 0
            If RadioButton12.Checked = True Then Umbau(2, 1) = 2
            If RadioButton13.Checked = True Then Umbau(2, 0) = 1
            If RadioButton14.Checked = True Then Umbau(2, 0) = 0
            If RadioButton15.Checked = True Then Umbau(2, 0) = 2
            If RadioButton16.Checked = True Then Umbau(2, 2) = 1
            If RadioButton17.Checked = True Then Umbau(2, 2) = 0
            If RadioButton18.Checked = True Then Umbau(2, 2) = 2

            If RadioButton19.Checked = True Then Umbau(3, 1) = 1
            If RadioButton20.Checked = True Then Umbau(3, 1) = 0
            If RadioButton21.Checked = True Then Umbau(3, 1) = 2
            If RadioButton22.Checked = True Then Umbau(3, 0) = 1
            If RadioButton23.Checked = True Then Umbau(3, 0) = 0
            If RadioButton24.Checked = True Then Umbau(3, 0) = 2
            If RadioButton25.Checked = True Then Umbau(3, 2) = 1
            If RadioButton26.Checked = True Then Umbau(3, 2) = 0
            If RadioButton27.Checked = True Then Umbau(3, 2) = 2

            If RadioButton28.Checked = True Then Umbau(4, 1) = 1
            If RadioButton29.Checked = True Then Umbau(4, 1) = 0
            If RadioButton30.Checked = True Then Umbau(4, 1) = 2
            If RadioButton31.Checked = True Then Umbau(4, 0) = 1
            If RadioButton32.Checked = True Then Umbau(4, 0) = 0
            If RadioButton33.Checked = True Then Umbau(4, 0) = 2
            If RadioButton34.Checked = True Then Umbau(4, 2) = 1
            If RadioButton35.Checked = True Then Umbau(4, 2) = 0
            If RadioButton36.Checked = True Then Umbau(4, 2) = 2

            If RadioButton37.Checked = True Then Umbau(5, 1) = 1
            If RadioButton38.Checked = True Then Umbau(5, 1) = 0
            If RadioButton39.Checked = True Then Umbau(5, 1) = 2
            If RadioButton40.Checked = True Then Umbau(5, 0) = 1
            If RadioButton41.Checked = True Then Umbau(5, 0) = 0
            If RadioButton42.Checked = True Then Umbau(5, 0) = 2
            If RadioButton43.Checked = True Then Umbau(5, 2) = 1
            If RadioButton44.Checked = True Then Umbau(5, 2) = 0
            If RadioButton45.Checked = True Then Umbau(5, 2) = 2

            If RadioButton46.Checked = True Then Umbau(6, 1) = 1
            If RadioButton47.Checked = True Then Umbau(6, 1) = 0
            If RadioButton48.Checked = True Then Umbau(6, 1) = 2
            If RadioButton49.Checked = True Then Umbau(6, 0) = 1
            If RadioButton50.Checked = True Then Umbau(6, 0) = 0
            If RadioButton51.Checked = True Then Umbau(6, 0) = 2
            If RadioButton52.Checked = True Then Umbau(6, 2) = 1
            If RadioButton53.Checked = True Then Umbau(6, 2) = 0
            If RadioButton54.Checked = True Then Umbau(6, 2) = 2

            If RadioButton55.Checked = True Then Umbau(7, 1) = 1
            If RadioButton56.Checked = True Then Umbau(7, 1) = 0
            If RadioButton57.Checked = True Then Umbau(7, 1) = 2
            If RadioButton58.Checked = True Then Umbau(7, 0) = 1
            If RadioButton59.Checked = True Then Umbau(7, 0) = 0
            If RadioButton60.Checked = True Then Umbau(7, 0) = 2
            If RadioButton61.Checked = True Then Umbau(7, 2) = 1
            If RadioButton62.Checked = True Then Umbau(7, 2) = 0
            If RadioButton63.Checked = True Then Umbau(7, 2) = 2

            If RadioButton64.Checked = True Then Umbau(8, 1) = 1
            If RadioButton65.Checked = True Then Umbau(8, 1) = 0
            If RadioButton66.Checked = True Then Umbau(8, 1) = 2
            If RadioButton67.Checked = True Then Umbau(8, 0) = 1
            If RadioButton68.Checked = True Then Umbau(8, 0) = 0
            If RadioButton69.Checked = True Then Umbau(8, 0) = 2
            If RadioButton70.Checked = True Then Umbau(8, 2) = 1
            If RadioButton71.Checked = True Then Umbau(8, 2) = 0
            If RadioButton72.Checked = True Then Umbau(8, 2) = 2

            If RadioButton73.Checked = True Then Umbau(9, 1) = 1
            If RadioButton74.Checked = True Then Umbau(9, 1) = 0
            If RadioButton75.Checked = True Then Umbau(9, 1) = 2
            If RadioButton76.Checked = True Then Umbau(9, 0) = 1
            If RadioButton77.Checked = True Then Umbau(9, 0) = 0
            If RadioButton78.Checked = True Then Umbau(9, 0) = 2
            If RadioButton79.Checked = True Then Umbau(9, 2) = 1
            If RadioButton80.Checked = True Then Umbau(9, 2) = 0
            If RadioButton81.Checked = True Then Umbau(9, 2) = 2

            If RadioButton82.Checked = True Then Umbau(10, 1) = 1
            If RadioButton83.Checked = True Then Umbau(10, 1) = 0
            If RadioButton84.Checked = True Then Umbau(10, 1) = 2
            If RadioButton85.Checked = True Then Umbau(10, 0) = 1
            If RadioButton86.Checked = True Then Umbau(10, 0) = 0
            If RadioButton87.Checked = True Then Umbau(10, 0) = 2
            If RadioButton88.Checked = True Then Umbau(10, 2) = 1
            If RadioButton89.Checked = True Then Umbau(10, 2) = 0
            If RadioButton90.Checked = True Then Umbau(10, 2) = 2

            If RadioButton91.Checked = True Then Umbau(11, 1) = 1
            If RadioButton92.Checked = True Then Umbau(11, 1) = 0
            If RadioButton93.Checked = True Then Umbau(11, 1) = 2
            If RadioButton94.Checked = True Then Umbau(11, 0) = 1
            If RadioButton95.Checked = True Then Umbau(11, 0) = 0
            If RadioButton96.Checked = True Then Umbau(11, 0) = 2
            If RadioButton97.Checked = True Then Umbau(11, 2) = 1
            If RadioButton98.Checked = True Then Umbau(11, 2) = 0
            If RadioButton99.Checked = True Then Umbau(11, 2) = 2

            If RadioButton100.Checked = True Then Umbau(12, 1) = 1
            If RadioButton101.Checked = True Then Umbau(12, 1) = 0
            If RadioButton102.Checked = True Then Umbau(12, 1) = 2
            If RadioButton103.Checked = True Then Umbau(12, 0) = 1
            If RadioButton104.Checked = True Then Umbau(12, 0) = 0
            If RadioButton105.Checked = True Then Umbau(12, 0) = 2
            If RadioButton106.Checked = True Then Umbau(12, 2) = 1
            If RadioButton107.Checked = True Then Umbau(12, 2) = 0
            If RadioButton108.Checked = True Then Umbau(12, 2) = 2

            If RadioButton109.Checked = True Then Umbau(13, 1) = 1
            If RadioButton110.Checked = True Then Umbau(13, 1) = 0
            If RadioButton111.Checked = True Then Umbau(13, 1) = 2
            If RadioButton112.Checked = True Then Umbau(13, 0) = 1
            If RadioButton113.Checked = True Then Umbau(13, 0) = 0
            If RadioButton114.Checked = True Then Umbau(13, 0) = 2
            If RadioButton115.Checked = True Then Umbau(13, 2) = 1
            If RadioButton116.Checked = True Then Umbau(13, 2) = 0
            If RadioButton117.Checked = True Then Umbau(13, 2) = 2

            If RadioButton118.Checked = True Then Umbau(14, 1) = 1
            If RadioButton119.Checked = True Then Umbau(14, 1) = 0
            If RadioButton120.Checked = True Then Umbau(14, 1) = 2
            If RadioButton121.Checked = True Then Umbau(14, 0) = 1
            If RadioButton122.Checked = True Then Umbau(14, 0) = 0
            If RadioButton123.Checked = True Then Umbau(14, 0) = 2
            If RadioButton124.Checked = True Then Umbau(14, 2) = 1
            If RadioButton125.Checked = True Then Umbau(14, 2) = 0
            If RadioButton126.Checked = True Then Umbau(14, 2) = 2

            If RadioButton127.Checked = True Then Umbau(15, 1) = 1
            If RadioButton128.Checked = True Then Umbau(15, 1) = 0
            If RadioButton129.Checked = True Then Umbau(15, 1) = 2
            If RadioButton130.Checked = True Then Umbau(15, 0) = 1
            If RadioButton131.Checked = True Then Umbau(15, 0) = 0
            If RadioButton132.Checked = True Then Umbau(15, 0) = 2
            If RadioButton133.Checked = True Then Umbau(15, 2) = 1
            If RadioButton134.Checked = True Then Umbau(15, 2) = 0
            If RadioButton135.Checked = True Then Umbau(15, 2) = 2

            ' The whole row is copied before remapping. This lets any tip value other than 0, 1 or
            ' 2 pass through unchanged, since none of the tests below matches it.
            Tippreihen2(a3, 1) = Tippreihen(a3, 1)
            Tippreihen2(a3, 2) = Tippreihen(a3, 2)
            Tippreihen2(a3, 3) = Tippreihen(a3, 3)
            Tippreihen2(a3, 4) = Tippreihen(a3, 4)
            Tippreihen2(a3, 5) = Tippreihen(a3, 5)
            Tippreihen2(a3, 6) = Tippreihen(a3, 6)
            Tippreihen2(a3, 7) = Tippreihen(a3, 7)
            Tippreihen2(a3, 8) = Tippreihen(a3, 8)
            Tippreihen2(a3, 9) = Tippreihen(a3, 9)
            Tippreihen2(a3, 10) = Tippreihen(a3, 10)
            Tippreihen2(a3, 11) = Tippreihen(a3, 11)
            Tippreihen2(a3, 12) = Tippreihen(a3, 12)
            Tippreihen2(a3, 13) = Tippreihen(a3, 13)
            Tippreihen2(a3, 14) = Tippreihen(a3, 14)
            Tippreihen2(a3, 15) = Tippreihen(a3, 15)

            Rem 1.Spiel umbauen
            If Tippreihen(a3, 1) = 1 Then Tippreihen2(a3, 1) = Umbau(1, 1)
            ' The tests compare against the original Tippreihen, not Tippreihen2, so a value
            ' written by one test cannot set off another. With Umbau(1, 1) = 0 and Umbau(1, 0) =
            ' 1, a tip 1 becomes 0 and stays 0. It is not turned back into 1 by this line.
            If Tippreihen(a3, 1) = 0 Then Tippreihen2(a3, 1) = Umbau(1, 0)
            If Tippreihen(a3, 1) = 2 Then Tippreihen2(a3, 1) = Umbau(1, 2)
            Rem 2.Spiel umbauen
            If Tippreihen(a3, 2) = 1 Then Tippreihen2(a3, 2) = Umbau(2, 1)
            If Tippreihen(a3, 2) = 0 Then Tippreihen2(a3, 2) = Umbau(2, 0)
            If Tippreihen(a3, 2) = 2 Then Tippreihen2(a3, 2) = Umbau(2, 2)
            Rem 3.Spiel umbauen
            If Tippreihen(a3, 3) = 1 Then Tippreihen2(a3, 3) = Umbau(3, 1)
            If Tippreihen(a3, 3) = 0 Then Tippreihen2(a3, 3) = Umbau(3, 0)
            If Tippreihen(a3, 3) = 2 Then Tippreihen2(a3, 3) = Umbau(3, 2)
            Rem 4.Spiel umbauen
            If Tippreihen(a3, 4) = 1 Then Tippreihen2(a3, 4) = Umbau(4, 1)
            If Tippreihen(a3, 4) = 0 Then Tippreihen2(a3, 4) = Umbau(4, 0)
            If Tippreihen(a3, 4) = 2 Then Tippreihen2(a3, 4) = Umbau(4, 2)
            Rem 5.Spiel umbauen
            If Tippreihen(a3, 5) = 1 Then Tippreihen2(a3, 5) = Umbau(5, 1)
            If Tippreihen(a3, 5) = 0 Then Tippreihen2(a3, 5) = Umbau(5, 0)
            If Tippreihen(a3, 5) = 2 Then Tippreihen2(a3, 5) = Umbau(5, 2)
            Rem 6.Spiel umbauen
            If Tippreihen(a3, 6) = 1 Then Tippreihen2(a3, 6) = Umbau(6, 1)
            If Tippreihen(a3, 6) = 0 Then Tippreihen2(a3, 6) = Umbau(6, 0)
            If Tippreihen(a3, 6) = 2 Then Tippreihen2(a3, 6) = Umbau(6, 2)
            Rem 7.Spiel umbauen
            If Tippreihen(a3, 7) = 1 Then Tippreihen2(a3, 7) = Umbau(7, 1)
            If Tippreihen(a3, 7) = 0 Then Tippreihen2(a3, 7) = Umbau(7, 0)
            If Tippreihen(a3, 7) = 2 Then Tippreihen2(a3, 7) = Umbau(7, 2)
            Rem 8.Spiel umbauen
            If Tippreihen(a3, 8) = 1 Then Tippreihen2(a3, 8) = Umbau(8, 1)
            If Tippreihen(a3, 8) = 0 Then Tippreihen2(a3, 8) = Umbau(8, 0)
            If Tippreihen(a3, 8) = 2 Then Tippreihen2(a3, 8) = Umbau(8, 2)
            Rem 9.Spiel umbauen
            If Tippreihen(a3, 9) = 1 Then Tippreihen2(a3, 9) = Umbau(9, 1)
            If Tippreihen(a3, 9) = 0 Then Tippreihen2(a3, 9) = Umbau(9, 0)
            If Tippreihen(a3, 9) = 2 Then Tippreihen2(a3, 9) = Umbau(9, 2)
            Rem 10.Spiel umbauen
            If Tippreihen(a3, 10) = 1 Then Tippreihen2(a3, 10) = Umbau(10, 1)
            If Tippreihen(a3, 10) = 0 Then Tippreihen2(a3, 10) = Umbau(10, 0)
            If Tippreihen(a3, 10) = 2 Then Tippreihen2(a3, 10) = Umbau(10, 2)
            Rem 11.Spiel umbauen
            If Tippreihen(a3, 11) = 1 Then Tippreihen2(a3, 11) = Umbau(11, 1)
            If Tippreihen(a3, 11) = 0 Then Tippreihen2(a3, 11) = Umbau(11, 0)
            If Tippreihen(a3, 11) = 2 Then Tippreihen2(a3, 11) = Umbau(11, 2)
            Rem 12.Spiel umbauen
            If Tippreihen(a3, 12) = 1 Then Tippreihen2(a3, 12) = Umbau(12, 1)
            If Tippreihen(a3, 12) = 0 Then Tippreihen2(a3, 12) = Umbau(12, 0)
            If Tippreihen(a3, 12) = 2 Then Tippreihen2(a3, 12) = Umbau(12, 2)
            Rem 13.Spiel umbauen
            If Tippreihen(a3, 13) = 1 Then Tippreihen2(a3, 13) = Umbau(13, 1)
            If Tippreihen(a3, 13) = 0 Then Tippreihen2(a3, 13) = Umbau(13, 0)
            If Tippreihen(a3, 13) = 2 Then Tippreihen2(a3, 13) = Umbau(13, 2)
            Rem 14.Spiel umbauen
            If Tippreihen(a3, 14) = 1 Then Tippreihen2(a3, 14) = Umbau(14, 1)
            If Tippreihen(a3, 14) = 0 Then Tippreihen2(a3, 14) = Umbau(14, 0)
            If Tippreihen(a3, 14) = 2 Then Tippreihen2(a3, 14) = Umbau(14, 2)
            Rem 15.Spiel umbauen
            If Tippreihen(a3, 15) = 1 Then Tippreihen2(a3, 15) = Umbau(15, 1)
            If Tippreihen(a3, 15) = 0 Then Tippreihen2(a3, 15) = Umbau(15, 0)
            If Tippreihen(a3, 15) = 2 Then Tippreihen2(a3, 15) = Umbau(15, 2)

            ' Counts every row written, since each row always produces exactly one list entry.
            z2 = z2 + 1

            UmbauString = ""
            ' Only the first SystemZahl columns are shown, although all 15 were remapped. Each
            ' value is followed by one space, so tips 1, 0, 2 give the text "1 0 2 " with a
            ' trailing space.
            For zz2 = 1 To SystemZahl
                UmbauString = UmbauString & Tippreihen2(a3, zz2).ToString & " "
            Next zz2

            ' One entry per row in row order, so ListBox2 index i holds row i + 1.
            ListBox2.Items.Add(UmbauString)

        Next a3


        ' Stores how many rewritten rows now sit in Tippreihen2, for other members of the class
        ' that read AnzahlReihen2.
        AnzahlReihen2 = z2
        ' Shows the same count to the user.
        TBAnzahlReihen2.Text = AnzahlReihen2.ToString
        ' Puts the normal cursor back once the list is complete.
        Cursor.Current = Cursors.Default


    End Sub

    ''' <summary>
    ''' Hides the controls of every game numbered above SystemZahl, checking games 4 to 15 only. It
    ''' only ever sets Visible to False, so a control hidden by an earlier call stays hidden even if
    ''' SystemZahl later rises. For example, SystemZahl = 11 hides TextBox51 to 62, TextBox12 to 15,
    ''' PictureBox12 to 15 and Panel34 to 45, and nothing belonging to games 1 to 11.
    ''' </summary>
    Sub Formularoptik()

        ' Three text boxes per game: game g uses TextBox 3g+15 to 3g+17. So game 4 has TextBox27
        ' to 29 and game 15 has TextBox60 to 62.
        If SystemZahl < 4 Then TextBox27.Visible = False
        If SystemZahl < 4 Then TextBox28.Visible = False
        If SystemZahl < 4 Then TextBox29.Visible = False

        If SystemZahl < 5 Then TextBox30.Visible = False
        If SystemZahl < 5 Then TextBox31.Visible = False
        If SystemZahl < 5 Then TextBox32.Visible = False

        If SystemZahl < 6 Then TextBox33.Visible = False
        If SystemZahl < 6 Then TextBox34.Visible = False
        If SystemZahl < 6 Then TextBox35.Visible = False

        If SystemZahl < 7 Then TextBox36.Visible = False
        If SystemZahl < 7 Then TextBox37.Visible = False
        If SystemZahl < 7 Then TextBox38.Visible = False

        If SystemZahl < 8 Then TextBox39.Visible = False
        If SystemZahl < 8 Then TextBox40.Visible = False
        If SystemZahl < 8 Then TextBox41.Visible = False

        If SystemZahl < 9 Then TextBox42.Visible = False
        If SystemZahl < 9 Then TextBox43.Visible = False
        If SystemZahl < 9 Then TextBox44.Visible = False

        If SystemZahl < 10 Then TextBox45.Visible = False
        If SystemZahl < 10 Then TextBox46.Visible = False
        If SystemZahl < 10 Then TextBox47.Visible = False

        If SystemZahl < 11 Then TextBox48.Visible = False
        If SystemZahl < 11 Then TextBox49.Visible = False
        If SystemZahl < 11 Then TextBox50.Visible = False

        If SystemZahl < 12 Then TextBox51.Visible = False
        If SystemZahl < 12 Then TextBox52.Visible = False
        If SystemZahl < 12 Then TextBox53.Visible = False

        If SystemZahl < 13 Then TextBox54.Visible = False
        If SystemZahl < 13 Then TextBox55.Visible = False
        If SystemZahl < 13 Then TextBox56.Visible = False

        If SystemZahl < 14 Then TextBox57.Visible = False
        If SystemZahl < 14 Then TextBox58.Visible = False
        If SystemZahl < 14 Then TextBox59.Visible = False

        If SystemZahl < 15 Then TextBox60.Visible = False
        If SystemZahl < 15 Then TextBox61.Visible = False
        If SystemZahl < 15 Then TextBox62.Visible = False

        ' One text box per game, numbered like the game itself. TextBox4 to TextBox15 each hide
        ' when SystemZahl is below their number.
        If SystemZahl < 4 Then TextBox4.Visible = False
        If SystemZahl < 5 Then TextBox5.Visible = False
        If SystemZahl < 6 Then TextBox6.Visible = False
        If SystemZahl < 7 Then TextBox7.Visible = False
        If SystemZahl < 8 Then TextBox8.Visible = False
        If SystemZahl < 9 Then TextBox9.Visible = False
        If SystemZahl < 10 Then TextBox10.Visible = False
        If SystemZahl < 11 Then TextBox11.Visible = False
        If SystemZahl < 12 Then TextBox12.Visible = False
        If SystemZahl < 13 Then TextBox13.Visible = False
        If SystemZahl < 14 Then TextBox14.Visible = False
        If SystemZahl < 15 Then TextBox15.Visible = False

        ' Picture boxes follow the same numbering as the single text boxes, from PictureBox4 for
        ' game 4 to PictureBox15 for game 15.
        If SystemZahl < 4 Then PictureBox4.Visible = False
        If SystemZahl < 5 Then PictureBox5.Visible = False
        If SystemZahl < 6 Then PictureBox6.Visible = False
        If SystemZahl < 7 Then PictureBox7.Visible = False
        If SystemZahl < 8 Then PictureBox8.Visible = False
        If SystemZahl < 9 Then PictureBox9.Visible = False
        If SystemZahl < 10 Then PictureBox10.Visible = False
        If SystemZahl < 11 Then PictureBox11.Visible = False
        If SystemZahl < 12 Then PictureBox12.Visible = False
        If SystemZahl < 13 Then PictureBox13.Visible = False
        If SystemZahl < 14 Then PictureBox14.Visible = False
        If SystemZahl < 15 Then PictureBox15.Visible = False

        ' Three panels per game: game g uses Panel 3g−2 to 3g. So game 4 has Panel10 to 12 and
        ' game 15 has Panel43 to 45.
        If SystemZahl < 4 Then Panel10.Visible = False
        If SystemZahl < 4 Then Panel11.Visible = False
        If SystemZahl < 4 Then Panel12.Visible = False

        If SystemZahl < 5 Then Panel13.Visible = False
        If SystemZahl < 5 Then Panel14.Visible = False
        If SystemZahl < 5 Then Panel15.Visible = False

        If SystemZahl < 6 Then Panel16.Visible = False
        If SystemZahl < 6 Then Panel17.Visible = False
        If SystemZahl < 6 Then Panel18.Visible = False

        If SystemZahl < 7 Then Panel19.Visible = False
        If SystemZahl < 7 Then Panel20.Visible = False
        If SystemZahl < 7 Then Panel21.Visible = False

        If SystemZahl < 8 Then Panel22.Visible = False
        If SystemZahl < 8 Then Panel23.Visible = False
        If SystemZahl < 8 Then Panel24.Visible = False

        If SystemZahl < 9 Then Panel25.Visible = False
        If SystemZahl < 9 Then Panel26.Visible = False
        If SystemZahl < 9 Then Panel27.Visible = False

        If SystemZahl < 10 Then Panel28.Visible = False
        If SystemZahl < 10 Then Panel29.Visible = False
        If SystemZahl < 10 Then Panel30.Visible = False

        If SystemZahl < 11 Then Panel31.Visible = False
        If SystemZahl < 11 Then Panel32.Visible = False
        If SystemZahl < 11 Then Panel33.Visible = False

        If SystemZahl < 12 Then Panel34.Visible = False
        If SystemZahl < 12 Then Panel35.Visible = False
        If SystemZahl < 12 Then Panel36.Visible = False

        If SystemZahl < 13 Then Panel37.Visible = False
        If SystemZahl < 13 Then Panel38.Visible = False
        If SystemZahl < 13 Then Panel39.Visible = False

        If SystemZahl < 14 Then Panel40.Visible = False
        If SystemZahl < 14 Then Panel41.Visible = False
        If SystemZahl < 14 Then Panel42.Visible = False

        ' The game 15 controls hide for any SystemZahl under 15. With SystemZahl 15 or more, none
        ' of the tests in this method hides anything.
        If SystemZahl < 15 Then Panel43.Visible = False
        If SystemZahl < 15 Then Panel44.Visible = False
        If SystemZahl < 15 Then Panel45.Visible = False

    End Sub


End Class
