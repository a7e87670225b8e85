''' <summary>
''' Shows and copies rows of 13 values held in shared arrays of [Global]. Button2 first checks
''' registriert_CB(3), then copies z1 rows from [Global].R into [Global].Tippreihen2 and sets
''' AnzahlReihen2 to that count. Button1 lists rows 1 to AnzahlReihen2 of Tippreihen2 in ListView1,
''' so it shows what Button2 last copied. Both loops use the shared counter [Global].i, which
''' changes its value for any other code that reads it.
''' </summary>
Public Class Reihen_anzeigen
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Clears ListView1 and rebuilds it from Tippreihen2. Each row's first column is its row
    ''' number, followed by columns 1 to 13; column 0 is not shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim item As New ListViewItem
        Dim zaehler As Integer
        zaehler = 0
        ListView1.Items.Clear()

        ' The loop counter is [Global].i, so after the loop it holds AnzahlReihen2 + 1. If
        ' AnzahlReihen2 is below 1, the loop body never runs and the list stays empty.
        For [Global].i = 1 To [Global].AnzahlReihen2
            zaehler = zaehler + 1
            item = New ListViewItem([Global].i.ToString)
            ' zaehler runs 1, 2, 1, 2, so rows 2, 4, 6 and so on get the green background.
            If zaehler = 2 Then
                item.BackColor = Color.PaleGreen
            End If

            item.SubItems.Add([Global].Tippreihen2([Global].i, 1).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 2).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 3).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 4).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 5).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 6).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 7).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 8).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 9).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 10).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 11).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 12).ToString)
            item.SubItems.Add([Global].Tippreihen2([Global].i, 13).ToString)

            ListView1.Items.Add(item)
            ' Reset after every second row so the shading pattern repeats.
            If zaehler = 2 Then
                zaehler = 0
            End If
        Next

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Übernimmt die ausgewerteten Reihen in die Reihenliste

        If [Global].registriert_CB(3) = False Then
            MessageBox.Show("Sie sind dazu nicht autorisiert! Diese Funktion ist kostenpflichtig.", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim t2 As Integer
        ' z1 is read once into t2, and that value bounds the loop.
        t2 = [Global].z1
        [Global].i = 1
        Do While [Global].i <= t2
            ' Column 0 of each copied row is set to 13, and columns 1 to 13 take the row's values
            ' from R.
            [Global].Tippreihen2([Global].i, 0) = 13

            [Global].Tippreihen2([Global].i, 1) = [Global].R([Global].i, 1)
            [Global].Tippreihen2([Global].i, 2) = [Global].R([Global].i, 2)
            [Global].Tippreihen2([Global].i, 3) = [Global].R([Global].i, 3)
            [Global].Tippreihen2([Global].i, 4) = [Global].R([Global].i, 4)
            [Global].Tippreihen2([Global].i, 5) = [Global].R([Global].i, 5)
            [Global].Tippreihen2([Global].i, 6) = [Global].R([Global].i, 6)
            [Global].Tippreihen2([Global].i, 7) = [Global].R([Global].i, 7)
            [Global].Tippreihen2([Global].i, 8) = [Global].R([Global].i, 8)
            [Global].Tippreihen2([Global].i, 9) = [Global].R([Global].i, 9)
            [Global].Tippreihen2([Global].i, 10) = [Global].R([Global].i, 10)
            [Global].Tippreihen2([Global].i, 11) = [Global].R([Global].i, 11)
            [Global].Tippreihen2([Global].i, 12) = [Global].R([Global].i, 12)
            [Global].Tippreihen2([Global].i, 13) = [Global].R([Global].i, 13)

            ' The counter is advanced by hand. The loop ends once [Global].i exceeds t2, and if z1
            ' is 0 nothing is copied.
            [Global].i = [Global].i + 1
        Loop

        ' Rows of Tippreihen2 above z1 keep their old values, but Button1 no longer shows them
        ' because the count is now z1.
        [Global].AnzahlReihen2 = [Global].z1


    End Sub

    Private Sub Reihen_anzeigen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

End Class
