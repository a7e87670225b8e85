Public Class StartTests

    <Fact>
    Public Sub JederEintragOeffnetSeinFenster()
        Autoload = True
        Autoloadsystem = ""
        AnzahlZiehungen13D = 1 ' StatistikSortierung lists loaded draws and needs at least one
        AlleSchliessen()
        Dim Start As New Hauptfenster()
        Start.Show()
        For Each Knopf In Start.FlowLayoutPanel1.Controls.OfType(Of Button)().ToList()
            Dim Vorher = Application.OpenForms.Cast(Of Form)().ToList()
            Dim Texte = Meldungen(Sub() Knopf.PerformClick())
            Dim Neu = Application.OpenForms.Cast(Of Form)().Except(Vorher).ToList()
            Assert.True(Neu.Count > 0 OrElse Texte.Count > 0, Knopf.Text)
            Assert.All(Neu, Sub(Fenster) Assert.NotEmpty(Fenster.Controls))
        Next
    End Sub

End Class
