' Checks one 13-position assignment held in a against count tables for single positions, position
' pairs and position triples, and loads and saves the allowed range for each total. Statistik_F1
' adds up the three tables and tests each sum against the bounds in FN(106, 1..6), counting
' out-of-range sums in k. The load handler reads those six bounds from Funktion106.bin, and the
' save button writes them back in the same order, as (min, max) pairs for singles, pairs and
' triples.
Imports System.IO
Public Class Statistik_A1
    ''' <summary>
    ''' Indexed by position 1..13 and the value at that position, so each a(t) must be 0..2 or the
    ''' lookup throws.
    ''' </summary>
    Public Shared ze(13, 2) As Integer
    Public Shared zp(12, 2, 13, 2) As Integer
    Public Shared zd(11, 2, 12, 2, 13, 2) As Integer

    Public Shared Sub Statistik_F1()
        Dim ze13 As Integer
        ' k is reset here rather than added to, so afterwards it holds 0 to 3 for this assignment
        ' alone.
        k = 0
        ze13 = 0
        For t = 1 To 13
            ze13 = ze13 + ze(t, a(t))
        Next t
        Dim zp13 As Integer
        zp13 = 0
        ' Each pair t<t2 is visited once, 78 pairs in all; the triple loop below visits 286.
        For t = 1 To 12
            For t2 = t + 1 To 13
                zp13 = zp13 + zp(t, a(t), t2, a(t2))
            Next t2
        Next t
        Dim zd13 As Integer = 0
        For t = 1 To 11
            For t2 = t + 1 To 12
                For t3 = t2 + 1 To 13
                    zd13 = zd13 + zd(t, a(t), t2, a(t2), t3, a(t3))
                Next t3
            Next t2
        Next t
        If (ze13 < FN(106, 1)) Or (ze13 > FN(106, 2)) Then k = k + 1
        If (zp13 < FN(106, 3)) Or (zp13 > FN(106, 4)) Then k = k + 1
        If (zd13 < FN(106, 5)) Or (zd13 > FN(106, 6)) Then k = k + 1

        If Volltreffer = True Then
            F(106, 1) = ze13
            F(106, 2) = zp13
            F(106, 3) = zd13
        End If

    End Sub

    Private Sub Statistik_A1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (File.Exists(GetPath() + "NeuroDaten\Funktion106.bin")) Then
            Dim r = New BinaryReader(New FileStream(GetPath() + "NeuroDaten\Funktion106.bin", FileMode.Open))
            ' Six Int32 values are read, so a file shorter than 24 bytes makes ReadInt32 throw.
            For i = 1 To 6
                FN(106, i) = r.ReadInt32
            Next
            r.Close()

            NumericUpDown1.Value = FN(106, 1)
            NumericUpDown2.Value = FN(106, 2)
            NumericUpDown3.Value = FN(106, 3)
            NumericUpDown4.Value = FN(106, 4)
            NumericUpDown5.Value = FN(106, 5)
            NumericUpDown6.Value = FN(106, 6)

        End If
        TextBox1.Text = F(106, 1).ToString
        TextBox2.Text = F(106, 2).ToString
        TextBox3.Text = F(106, 3).ToString
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Dim h As Integer
        Try
            Dim FN106 = GetPath() + "NeuroDaten\Funktion106.bin"
            Directory.CreateDirectory(GetPath() + "NeuroDaten")
            Dim fs = New FileStream(FN106, FileMode.Create)
            Dim w = New BinaryWriter(fs)
            For i = 1 To 6
                h = CInt(CType(FindControl("NumericUpDown" + i.ToString, Me), NumericUpDown).Value)
                w.Write(h)
            Next
            w.Close()
            fs.Close()
        Catch ex As Exception
            MessageBox.Show("Beim speichern der NeuroDaten ist ein Fehler aufgeteten" + i.ToString + " - ", "Ladefehler", MessageBoxButtons.OK)
        End Try
    End Sub

End Class
