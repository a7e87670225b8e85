' Saves the shared tip rows in the same binary layout the speichern form uses, but as a shared
' routine with its own save dialog and no form. It checks the Demo and registriert flags and asks
' for a file name, starting in GetPath. It then writes the row count, SystemZahl, three Vs lookup
' bytes per row, nine extra bytes and the shared description Tippsystem_Text.
Option Strict Off
Option Explicit On

Imports System.IO

Public Class speichern2
    Public Shared Sub speichern2a()
        Dim i As Integer
        Dim tk, tka, tkk As String
        Dim k As Byte
        Dim tpr1 As Byte
        Dim tpr2 As Byte
        Dim tpr3 As Byte


        ' The demo check comes first, so a demo copy gets the demo message even when it is also
        ' unregistered.
        If Demo = True Then
            MessageBox.Show("In der Demoversion ist das Abspeichern nicht möglich", "Information", MessageBoxButtons.OK)
            Exit Sub
        ElseIf registriert = False Then
            MessageBox.Show("Diese Version ist noch nicht registriert", "Information", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim SaveFileDialog01 As New SaveFileDialog
        SaveFileDialog01.InitialDirectory = GetPath
        ' With RestoreDirectory False, the current directory may stay where the user navigated in
        ' the dialog, unlike the form version.
        SaveFileDialog01.RestoreDirectory = False
        SaveFileDialog01.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        Dim datei_ok As DialogResult = SaveFileDialog01.ShowDialog()

        ' Cancel (2) And OK (1) is 0, so only OK leads to a save.
        If (datei_ok And DialogResult.OK) <> 0 Then

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim pfad As String = SaveFileDialog01.FileName

            Dim output As System.IO.FileStream
            Dim Writer As System.IO.BinaryWriter
            output = New System.IO.FileStream(pfad, System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
            'Anbindung des Writers an den Fileoutput
            Writer = New System.IO.BinaryWriter(output)
            Writer.Write(AnzahlReihen2)
            Writer.Write(SystemZahl)

            For i = 1 To AnzahlReihen2
                tk = Tippreihen2(i, 1) & Tippreihen2(i, 2) & Tippreihen2(i, 3) & Tippreihen2(i, 4) & Tippreihen2(i, 5)
                tka = Tippreihen2(i, 6) & Tippreihen2(i, 7) & Tippreihen2(i, 8) & Tippreihen2(i, 9) & Tippreihen2(i, 10)
                tkk = Tippreihen2(i, 11) & Tippreihen2(i, 12) & Tippreihen2(i, 13) & Tippreihen2(i, 14) & Tippreihen2(i, 15)

                ' This is the same lookup as in the form: the last of the 243 Vs entries equal to
                ' the group text wins, and its index is written as one byte.
                For k = 1 To 243 ' die Nummern finden in denen es steht
                    If tk = Vs(k) Then tpr1 = k

                    If tka = Vs(k) Then tpr2 = k

                    If tkk = Vs(k) Then tpr3 = k
                Next
                Writer.Write(tpr1)
                Writer.Write(tpr2)
                Writer.Write(tpr3)
            Next

            ' The nine trailing bytes repeat the last row's tpr1, which keeps the layout identical
            ' to files saved by the form.
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)
            Writer.Write(tpr1)

            ' BinaryWriter.Write throws on a Nothing string, so an unset description is saved as
            ' an empty string.
            If Tippsystem_Text = Nothing Then Tippsystem_Text = ""
            ' Beschreibung zum System
            Writer.Write(Tippsystem_Text)


            Writer.Close()
            output.Close()

        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

End Class
