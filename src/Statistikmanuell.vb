''' <summary>
''' Holds a single click handler for Button54, whose body runs no code.
''' </summary>
Public Class Statistikmanuell


    Private Sub Button54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button54.Click


    End Sub
End Class
