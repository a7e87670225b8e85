Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' Reads the update text (line 1: newest version, line 2: address of its setup), downloads a newer
''' setup into OrtEigeneDateien and raises UpdateFound or NoUpdateFound from its own thread.
''' </summary>
Public Class UpdateCaller

    ''' <summary>
    ''' Both events are raised on the checking thread, not the form's thread, so handlers that touch
    ''' controls must marshal to the form's thread first.
    ''' </summary>
    Public Event UpdateFound()
    Public Event NoUpdateFound()

    Private ReadOnly Besitzer As Form
    Private ReadOnly Adresse As String
    ''' <summary>
    ''' When Fragen is False, a newer setup is downloaded without asking.
    ''' </summary>
    Private ReadOnly Fragen As Boolean

    Public Sub New(owner As Form, url As String, ask As Boolean)
        Besitzer = owner
        Adresse = url
        Fragen = ask
    End Sub

    Public Sub Check4UpdateManual()
        ' Same check as Check4UpdateAsync, with no wait; it still runs on a background thread.
        Check4UpdateAsync(0)
    End Sub

    ''' <summary>Waits delay milliseconds off the form's thread, then checks.</summary>
    Public Sub Check4UpdateAsync(delay As Integer)
        Dim Faden As New Thread(Sub()
                                    Thread.Sleep(delay)
                                    Pruefen()
                                End Sub)
        ' As a background thread it does not keep the process alive once the forms are closed.
        Faden.IsBackground = True
        Faden.Start()
    End Sub

    Private Sub Pruefen()
        Dim Gefunden As Boolean = False
        Try
            Dim Zeilen() As String
            Using Client As New WebClient()
                ' Splitting on CRLF and LF and dropping empty entries makes Zeilen(0) and
                ' Zeilen(1) the first two non-blank lines.
                Zeilen = Client.DownloadString(Adresse).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            End Using
            If New Version(Zeilen(0).Trim()) > My.Application.Info.Version Then
                If Not Fragen OrElse Melden("Die Version " & Zeilen(0).Trim() & " ist verfügbar. Wollen Sie das Setup herunterladen?", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                    If Not Directory.Exists(OrtEigeneDateien) Then
                        Directory.CreateDirectory(OrtEigeneDateien)
                    End If
                    ' The file name is taken from the URL path, so ".../setup.exe" is saved as
                    ' OrtEigeneDateien & "setup.exe". The folder text is joined directly, as
                    ' elsewhere with "Daten\".
                    Dim Ziel As String = OrtEigeneDateien & Path.GetFileName(New Uri(Zeilen(1).Trim()).LocalPath)
                    Using Client As New WebClient()
                        Client.DownloadFile(Zeilen(1).Trim(), Ziel)
                    End Using
                    Melden("Das Setup wurde gespeichert unter: " & Ziel, MessageBoxButtons.OK)
                    Gefunden = True
                End If
            End If
        Catch ex As Exception
        End Try
        ' Any exception, a "No" answer or a version that is not newer all end in NoUpdateFound.
        If Gefunden Then
            RaiseEvent UpdateFound()
        Else
            RaiseEvent NoUpdateFound()
        End If
    End Sub

    Private Function Melden(Text As String, Knoepfe As MessageBoxButtons) As DialogResult
        ' Invoke runs the message box on the owner's thread and waits for the answer, so the
        ' owner's window handle must already exist.
        Return CType(Besitzer.Invoke(New Func(Of DialogResult)(Function() MessageBox.Show(Besitzer, Text, "Information", Knoepfe))), DialogResult)
    End Function

End Class
