' Holds program-wide state as shared fields on a form class, next to a few shared helpers. The
' helpers find the running assembly's directory, search a control tree by name, and write an HTML
' table report. Callers fill HtmlWerte with header text in row 0 and cell text in rows 1 to
' Reihen, then call DatenToHtml with the row and column counts. DatenToHtml escapes each non-empty
' data cell through txt2html before writing it. All fields are Shared, so every form and module
' reads and writes the same instances.
Imports System.IO

Partial Public Class [Global]
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' VB array bounds are inclusive, so this allocates 5,000,001 rows of 16 bytes (about 80 MB)
    ''' when the shared fields are first initialized, and Tippreihen2 allocates the same again.
    ''' </summary>
    Public Shared Tippreihen(5000000, 15) As Byte 'Das Tippfeld
    Public Shared Tippreihen2(5000000, 15) As Byte
    Public Shared Vs(243) As String
    Public Shared AnzahlReihen, AnzahlReihen2 As Integer
    Public Shared Tippsystem_Text, speichernvon As String
    Public Shared SystemZahl As Byte
    Public Shared Benutzername As String
    Public Shared Passwort, Passwort2 As String
    Public Shared registriert As Boolean
    '----------------------------------------------------
    Public Shared Demo As Boolean
    '----------------------------------------------------
    Public Shared registriert_CB(20) As Boolean
    Public Shared dv(208), a(15), GC_Expv(18), GC_Expb(18) As Integer 'aktuellenTipps x 13 Spiele GC
    Public Shared tv(39) As Integer
    Public Shared bes(13) As Integer
    Public Shared z1 As Integer
    'Spielsystemtips ab 9 aufw. Nominiert , Zeilennummer 0-1300
    Public Shared baro1(39), baro2(39), lspiele(26), sg(39), bilanz1(40), bilanz2(39) As Integer
    Public Shared bilanzs, bilanz2s As String
    Public Shared fel, AnzahlZiehungen13D As Integer
    Public Shared Formular As String
    Public Shared zeilennummer As Integer
    Public Shared VA As String
    Public Shared u0, u1, u2 As Integer
    Public Shared R(1500000, 15) As Byte
    Public Shared Fehler(110) As Integer
    Public Shared F(110, 360) As Integer
    Public Shared FN(110, 720) As Integer
    Public Shared u(17) As Integer
    ''' <summary>
    ''' DatenToHtml reads row 0 as column headers and rows 1 to Reihen as cells, always starting at
    ''' column 1, so column 0 never reaches the report.
    ''' </summary>
    Public Shared HtmlWerte(5000, 6) As String
    Public Shared Boxgrenze As Integer = 1000
    Public Shared dv1 As String
    Public Shared k, knull, i, i2, i3 As Integer
    Public Shared k0, k1, k2, k3, k4, k5, k6, k7, k8, k9, k10, k11, k12 As Integer
    Public Shared k13, k14, k15, k16, k17, k18, k19, k20, k21, k22, k23, k24 As Integer
    Public Shared k25, k26, k27 As Integer
    Public Shared Zeileninhalt0, Zeileninhalt1, Zeileninhalt2, Zeileninhalt3, Zeileninhalt4 As String
    Public Shared Zeileninhalt5, Zeileninhalt6, Zeileninhalt7, Zeileninhalt8, Zeileninhalt9 As String
    Public Shared Zeileninhalt10, Zeileninhalt11, Zeileninhalt12, Zeileninhalt13 As String
    Public Shared Zeileninhalt14, Zeileninhalt15, Zeileninhalt16, Zeileninhalt17 As String
    Public Shared Zeileninhalt18, Zeileninhalt19, Zeileninhalt20, Zeileninhalt21 As String
    Public Shared Zeileninhalt22, Zeileninhalt23, Zeileninhalt24, Zeileninhalt25 As String
    Public Shared Zeileninhalt26, Zeileninhalt27, Zeileninhalt28 As String
    'Neue Variable für -7
    Public Shared q1(13), q2(13), q3(13), zz(39), zz1(13), zz2(13), zz0(13) As Integer
    Public Shared zz_21(39), zz1_21(13), zz2_21(13), zz0_21(13) As Integer
    Public Shared ge(13), gw(13), ge12(13), ge11(13), ge10(13), ge9(13), exp(9, 13), un(13) As Integer
    Public Shared exps(9) As String
    Public Shared Aform(26), fo1(26), fo2(26) As Integer
    Public Shared Volltreffer As Boolean
    Public Shared Quoten(13, 3) As Single
    Public Shared getpath1 As String
    Public Shared z12, z11, z10, z9 As Integer
    'Neu --------------------------------------------------
    Public Shared userprofil As String
    Public Shared Fladen, Fspeichern As Boolean
    Public Shared Autoload As Boolean = False
    Public Shared Autoloadsystem As String
    '-------------- Bv
    Public Shared tplatz(26), Tor(52), Toranzahl(52) As Integer
    Public Shared itemglobal As New ListViewItem
    '------------------------NL
    Public Shared NAnzahlReihen As Integer
    ''' <summary>
    ''' With inclusive bounds this is 2,000,001 rows of 16 bytes, allocated with the other shared
    ''' fields.
    ''' </summary>
    Public Shared NTippreihen(2000000, 15) As Byte 'Das Tippfeld
    '-----------------
    Public Shared N12Tippreihen(150000, 15) As Integer 'Lottojahr 2002 12
    Public Shared N11Tippreihen(150000, 15) As Integer
    Public Shared N10Tippreihen(150000, 15) As Integer
    Public Shared N9Tippreihen(150000, 15) As Integer
    '------------------------

    Public Shared QuotenP(13, 3) As Integer
    Public Shared FPG(150), FPGz(150) As Integer
    Public Shared F1(150, 650), FP(150, 650) As Integer
    Public Shared FWP(200) As Integer
    Public Shared NULLFehler As String = ""
    Public Shared Prozentrechnen As Boolean = False

    'Für SB Ausgabe

    Public Shared itemglobalN As New ListViewItem
    Public Shared zeileninhalt(4) As Integer

    Public Shared TB(569), TB2_(569) As Boolean 'Tippauswertung

    Public Shared Statistik13D(3000, 28) As String
    Public Shared Statistik13Dsingle(3000, 28) As Single
    Public Shared PG(110, 20) As Integer

#Region " Pfade "
    ''' <summary>
    ''' Computed once at class initialization from the current user's Documents folder, with a
    ''' backslash-terminated subfolder appended so callers can concatenate a file name directly;
    ''' nothing here creates the folder.
    ''' </summary>
    Public Shared OrtEigeneDateien As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Renvanex\"
#End Region

    'Quick:
    Public Shared Garantiesystemcheck As Boolean = False ' True= Checkbox in Tippliste schreiben

    ''' <summary>
    ''' Takes the first module of the executing assembly and cuts its file name off its full path,
    ''' leaving the directory with its trailing separator; for example, C:\Prog\x.exe with name
    ''' x.exe (5 characters) returns C:\Prog\.
    ''' </summary>
    Public Shared Function GetPath() As String
        Dim mods() As System.Reflection.Module
        Dim strName As String
        Dim intNameLen As Integer

        'get modules in this assembly
        mods = System.Reflection.Assembly.GetExecutingAssembly.GetModules()

        ' The bare file name's length is exactly how many characters must be removed from the end
        ' of the full path.
        intNameLen = mods(0).Name.Length
        strName = mods(0).FullyQualifiedName

        'get rid of the actual file name
        Return strName.Remove(strName.Length - intNameLen, intNameLen)

    End Function

    ''' <summary>
    ''' Depth-first search that returns the first control whose Name matches; if nothing matches,
    ''' the result is never assigned and the function returns Nothing.
    ''' </summary>
    Public Shared Function FindControl(ByVal ControlName As String, ByVal CurrentControl As Control) As Control


        Dim CChild As Control
        Dim CWins As Object

        For Each CChild In CurrentControl.Controls
            If CChild.Name = ControlName Then
                FindControl = CChild
                Exit Function
            Else
                ' Recursing into a child before checking its later siblings means a match nested
                ' in an earlier child wins over a direct later child with the same name.
                CWins = FindControl(ControlName, CChild)
                If Not CWins Is Nothing Then
                    FindControl = CWins
                    Exit Function
                End If
            End If
        Next


    End Function

    ''' <summary>
    ''' Writes a complete HTML page with a bordered table built from HtmlWerte; empty title or
    ''' heading arguments fall back to fixed defaults. With the default 0 for Reihen and Spalten,
    ''' the page gets an empty header row and no data rows.
    ''' </summary>
    Public Shared Sub DatenToHtml(ByVal Filename As String, Optional ByVal Seitentitel As String = "", Optional ByVal Ueberschrift As String = "", Optional ByVal Reihen As Integer = 0, Optional ByVal Spalten As Integer = 0)
        Dim x, y As Integer
        Dim sLine As String

        If Seitentitel = "" Then
            Seitentitel = "Mivovel HTML Report"
        End If

        If Ueberschrift = "" Then
            Ueberschrift = "Mivovel Daten HTML Report"
        End If

        ' FileMode.Create overwrites any existing file; the Finally block closes writer and stream
        ' even if a write throws.
        Dim FS As New System.IO.FileStream(Filename, System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
        Dim SW As New System.IO.StreamWriter(FS)
        Try

            sLine = "<HTML>"
            SW.WriteLine(sLine)
            sLine = "<HEAD>"
            SW.WriteLine(sLine)
            sLine = "<TITLE>" & Seitentitel & "</TITLE>"
            SW.WriteLine(sLine)
            sLine = "</HEAD>"
            SW.WriteLine(sLine)
            sLine = "<BODY TEXT=#000000 BGCOLOR=#FFFFFF>"
            SW.WriteLine(sLine)
            sLine = "<FONT NAME=""ARIAL"">"
            SW.WriteLine(sLine)
            sLine = "<H3 align=""center"">" & Ueberschrift & "</H3>"
            SW.WriteLine(sLine)

            'Tabelle mit allen Berechnungen drin-------------------------------------------
            sLine = "<TABLE  align=""center"" WIDTH=75% CELLPADDING=1 CELLSPACING=1 BORDER=5 bgcolor=""#FFFFFF"" font size=""2"" face=""Arial, Helvetica, sans-serif"">"
            SW.WriteLine(sLine)

            sLine = "<tr>"
            SW.WriteLine(sLine)
            For x = 1 To Spalten
                ' Header text is written as is, without txt2html, and an unset (Nothing) header
                ' entry makes ToString throw here.
                sLine = "<td>" & HtmlWerte(0, x).ToString & "</td>"
                SW.WriteLine(sLine)
            Next
            sLine = "</tr>"
            SW.WriteLine(sLine)

            For x = 1 To Reihen
                sLine = "<tr>"
                SW.WriteLine(sLine)
                For y = 1 To Spalten
                    sLine = "<td>"
                    ' VB string equality treats Nothing as "", so unset cells also become &nbsp;
                    ' rather than an empty td element.
                    If HtmlWerte(x, y) = "" Then
                        sLine += ("&nbsp;")
                    Else
                        sLine += (txt2html(HtmlWerte(x, y)))
                    End If
                    sLine += ("</td>")
                    SW.WriteLine(sLine)
                Next
                sLine = "</tr>"
                SW.WriteLine(sLine)
            Next

            sLine = "</table></font>"
            SW.WriteLine(sLine)

            ' The footer date is day.month.year built from plain ToString calls, so single-digit
            ' days and months have no leading zero.
            sLine = "<P align=""center"" ><B>" & _
                    "www.tippreport.example  " & Date.Now.Day.ToString & "." & _
                    Date.Now.Month.ToString & "." & Date.Now.Year.ToString & _
                    "</B></P>"
            SW.WriteLine(sLine)
            '-----------------------------------------------------------------------------

            sLine = "</BODY>"
            ' Write rather than WriteLine puts both closing tags on one final line with no
            ' trailing newline.
            SW.Write(sLine)
            sLine = "</HTML>"
            SW.Write(sLine)

        Finally
            SW.Close()
            FS.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Replaces German umlauts and ß with named entities and escapes &gt;, &lt; and double quotes;
    ''' for example, Größe &lt;5 becomes Gr&amp;ouml;&amp;szlig;e &amp;lt;5.
    ''' </summary>
    Public Shared Function txt2html(ByVal sText As String) As String
        sText = Replace(sText, "ä", "&auml;")
        sText = Replace(sText, "Ä", "&Auml;")
        sText = Replace(sText, "ö", "&ouml;")
        sText = Replace(sText, "Ö", "&Ouml;")
        sText = Replace(sText, "ü", "&uuml;")
        sText = Replace(sText, "Ü", "&Uuml;")
        sText = Replace(sText, "ß", "&szlig;")
        sText = Replace(sText, ">", "&gt;")
        sText = Replace(sText, "<", "&lt;")
        sText = Replace(sText, """", "&quot;")
        Return sText
    End Function
End Class
