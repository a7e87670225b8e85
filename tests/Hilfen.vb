Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Helpers the tests share: the start form, message boxes and hand-made .ToJ files.</summary>
Public Module Hilfen

    ''' <summary>Closes every open form, opens the start form and presses the entry with this caption;
    ''' returns the form named FormName that it opened.</summary>
    Public Function Oeffnen(Beschriftung As String, Optional FormName As String = Nothing) As Form
        AlleSchliessen()
        Dim Start As New Hauptfenster()
        Start.Show()
        Eintrag(Start, Beschriftung).PerformClick()
        If FormName Is Nothing Then Return Nothing
        Return Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Name = FormName)
    End Function

    ''' <summary>The start form's entry with this caption.</summary>
    Public Function Eintrag(Start As Hauptfenster, Beschriftung As String) As Button
        Return Start.FlowLayoutPanel1.Controls.OfType(Of Button)().Single(Function(b) b.Text = Beschriftung)
    End Function

    ''' <summary>Loads these rows through the start's "System laden", as a .ToJ argument does; returns the
    ''' messages it showed.</summary>
    Public Function SystemLaden(SystemZahl As Byte, ParamArray Reihen() As String) As List(Of String)
        Autoload = True
        Autoloadsystem = ToJDatei(SystemZahl, Reihen)
        Return Meldungen(Sub() Oeffnen("System laden", "laden"))
    End Function

    ''' <summary>27 rows of 13: matches 1-10 all "1", matches 11-13 each combination 000 … 222.</summary>
    Public Function System27() As String()
        Return (From a In "012" From b In "012" From c In "012" Select "1111111111" & a & b & c).ToArray()
    End Function

    ''' <summary>Raises Click as a mouse click does, for controls without PerformClick.</summary>
    Public Sub Klicken(Feld As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Feld, {EventArgs.Empty})
    End Sub

    Public Sub AlleSchliessen()
        For Each Fenster In Application.OpenForms.Cast(Of Form)().ToList()
            Fenster.Close()
        Next
    End Sub

    ''' <summary>Runs Aktion, closes each message box it shows and returns their captions and texts.</summary>
    Public Function Meldungen(Aktion As Action) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 For Each Fenster In Application.OpenForms.Cast(Of Form)().ToList()
                                     If Fenster.GetType().Name = "MessageBoxForm" Then
                                         Texte.Add(Fenster.Text & ": " & CStr(Fenster.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Fenster)))
                                         Fenster.Close()
                                     ElseIf Fenster.Modal Then
                                         Texte.Add(Fenster.Text)
                                         Fenster.Close()
                                     End If
                                 Next
                             End Sub
        Uhr.Start()
        Try
            Aktion()
        Finally
            Uhr.Stop()
        End Try
        Return Texte
    End Function

    ''' <summary>Writes a .ToJ file of the given rows (strings of 0/1/2) and returns its path.</summary>
    Public Function ToJDatei(SystemZahl As Byte, ParamArray Reihen() As String) As String
        Dim Pfad = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".ToJ")
        Using Writer As New BinaryWriter(File.Create(Pfad))
            Writer.Write(Reihen.Length)
            Writer.Write(SystemZahl)
            For Each Reihe In Reihen
                Dim Voll = Reihe.PadRight(15, "0"c)
                For Block = 0 To 2
                    Writer.Write(CByte(1 + Convert.ToInt32(Voll.Substring(Block * 5, 5).Aggregate(0, Function(s, c) s * 3 + AscW(c) - 48))))
                Next
            Next
            Writer.Write(New Byte(8) {})
            Writer.Write("Testsystem")
        End Using
        Return Pfad
    End Function

    ''' <summary>Like Meldungen, but answers each file dialog that Aktion opens: it types the folder of Dateien and
    ''' presses OK (the dialog opens that folder), then types Dateien (several at once for a multi-select
    ''' dialog) and presses OK. What the dialog shows or throws is returned too, and a dialog left open is
    ''' cancelled. One timer serves all, so no message-box timer can cancel a file dialog first.</summary>
    Public Function MitDateien(Aktion As Action, ParamArray Dateien() As String) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 For Each Fenster In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Tag Is Nothing).ToList()
                                     If Fenster.GetType().Name <> "DialogForm" Then
                                         Texte.Add(Fenster.Text & ": " & CStr(Fenster.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(Fenster)))
                                         Fenster.Close()
                                         Continue For
                                     End If
                                     Fenster.Tag = Dateien
                                     Dim Name = Fenster.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                     Fenster.BeginInvoke(Sub()
                                                            Try
                                                                For Each Eingabe In {Path.GetDirectoryName(Dateien(0)), If(Dateien.Length = 1, Dateien(0), String.Join(" ", Dateien.Select(Function(d) """" & d & """")))}
                                                                    Name.Text = Eingabe
                                                                    CType(Fenster.AcceptButton, Button).PerformClick()
                                                                Next
                                                            Catch Fehler As Exception
                                                                Texte.Add(Fenster.Text & ": " & Fehler.Message)
                                                            End Try
                                                            If Fenster.DialogResult <> System.Windows.Forms.DialogResult.OK Then Fenster.Close()
                                                        End Sub)
                                 Next
                             End Sub
        Uhr.Start()
        Try
            Aktion()
        Finally
            Uhr.Stop()
        End Try
        Return Texte
    End Function

End Module
