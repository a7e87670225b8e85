Partial Public Class Zweier_Block_Summe_Kylau
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The matches of the seven grid rows of each block, as the row buttons name them ("2/4 ->>"
    ''' is the pair 2 and 4); 0 marks a single-match row.
    ''' </summary>
    Private ReadOnly Block1(,) As Integer = {{1, 0}, {2, 4}, {3, 5}, {6, 8}, {7, 9}, {10, 12}, {11, 13}}
    Private ReadOnly Block2(,) As Integer = {{1, 3}, {4, 6}, {5, 7}, {8, 10}, {9, 11}, {2, 12}, {13, 0}}

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Zweier_Block_Summe.Berechnen(Me, Block1, Block2)
    End Sub

    Private Sub Zweier_Block_Summe_Kylau_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Markierungen_zeigen(Me, 109)
    End Sub

End Class
