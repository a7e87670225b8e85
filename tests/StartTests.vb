''' <summary>
''' Checks the start form in two ways. Every button in FlowLayoutPanel1 must open a form with
''' controls or show a message box. A .ToJ path given as the command-line argument is loaded exactly
''' once when the form shows, while a later "System laden" click loads the file chosen in its dialog
''' instead.
''' </summary>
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
            ' A snapshot taken before the click, so that Except leaves only the forms this button
            ' opened.
            Dim Vorher = Application.OpenForms.Cast(Of Form)().ToList()
            Dim Texte = Meldungen(Sub() Knopf.PerformClick())
            Dim Neu = Application.OpenForms.Cast(Of Form)().Except(Vorher).ToList()
            Assert.True(Neu.Count > 0 OrElse Texte.Count > 0, Knopf.Text)
            Assert.All(Neu, Sub(Fenster) Assert.NotEmpty(Fenster.Controls))
        Next
    End Sub

    <Fact>
    Public Sub DieArgumentDateiWirdNurEinmalGeladen()
        Dim Argumente = GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The non-public InternalCommandLine is set by reflection to one .ToJ argument and emptied
        ' in Finally, so later tests start without it.
        Argumente.SetValue(Global.Mivovel.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)({ToJDatei(13, "1111111111111")}))
        Try
            AlleSchliessen()
            Dim Start As New Hauptfenster()
            Assert.Empty(Meldungen(Sub() Start.Show()))
            Assert.Equal(1, AnzahlReihen)
            Application.OpenForms("laden").Close()
            Assert.Empty(MitDateien(Sub() Eintrag(Start, "System laden").PerformClick(), ToJDatei(13, "2222222222222", "0000000000000")))
            Assert.Equal(2, AnzahlReihen)
        Finally
            Argumente.SetValue(Global.Mivovel.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)({}))
        End Try
    End Sub

End Class
