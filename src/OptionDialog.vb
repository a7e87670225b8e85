''' <summary>
''' Shows the update address, auto-update flag and delay from My.Settings. Button1 writes them back,
''' saves the settings and sets DialogResult to OK.
''' </summary>
Public Class OptionDialog

    Private Sub OptionDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.UpdateURL
        CheckBox1.Checked = My.Settings.AutoUpdate
        NumericUpDown1.Value = CDec(My.Settings.UpdateDelay)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.UpdateURL = TextBox1.Text
        My.Settings.AutoUpdate = CheckBox1.Checked
        My.Settings.UpdateDelay = CDbl(NumericUpDown1.Value)
        My.Settings.Save()
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
