''' <summary>
''' Runs an update check from a form. When the form is shown and the AutoUpdate setting is on, it
''' starts a delayed asynchronous check and shows a progress bar. Either of the checker's found or
''' not-found events hides the bar again through Invoke on the form's thread. The buttons start a
''' manual check or open the options dialog modally.
''' </summary>
Public Class Totoupdater
    Private WithEvents _UPDC As New UpdateCaller(Me, My.Settings.UpdateURL, True)

    Private Sub Totoupdater_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        If My.Settings.AutoUpdate Then
            _UPDC.Check4UpdateAsync(CInt(My.Settings.UpdateDelay))
            Me.ProgressBar1.Visible = True
        Else
            Me.ProgressBar1.Visible = False
        End If

    End Sub

    Private Sub NoUpdateAvailableHandler() Handles _UPDC.NoUpdateFound
        Me.Invoke(
            New MethodInvoker(AddressOf ThreadsafeHideProgressbar)
            )

        ' This message box sits outside the Invoke call, so it runs on whatever thread raised the
        ' event.
        MsgBox("Konnte Update nicht durchführen", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub NoUpdateAvailableHandler2() Handles _UPDC.UpdateFound
        Me.Invoke(
           New MethodInvoker(AddressOf ThreadsafeHideProgressbar)
           )


    End Sub


    Private Sub ThreadsafeHideProgressbar()
        ProgressBar1.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        _UPDC.Check4UpdateManual()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        OptionDialog.ShowDialog()
    End Sub
End Class
