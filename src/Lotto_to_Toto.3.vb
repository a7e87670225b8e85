Partial Public Class Lotto_to_Toto

    Private Sub button_clear()
        For Knopf As Integer = 13 To 39
            ' ImageIndex cycles through 0, 2 and 4: Button13 gets 0, Button14 2, Button15 4, and
            ' Button16 0 again.
            CType(FindControl("Button" & Knopf.ToString, Me), Button).ImageIndex = ((Knopf - 13) Mod 3) * 2
        Next
        Array.Clear(im, 0, im.Length)
    End Sub

End Class
