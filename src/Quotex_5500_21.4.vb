Partial Public Class Quotex_5500_21

    ''' <summary>
    ''' The checked button's handler first runs inside InitializeComponent, before the fields are
    ''' on the form, so its reading fails there; it runs again here. It reads the checked mode's file.
    ''' </summary>
    Private Sub Quotex_5500_21_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadioButton1_CheckedChanged(RadioButton1, e)
    End Sub

End Class
