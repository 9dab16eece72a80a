Public Class frmStart

    ''' <summary>
    ''' Both paths stay empty until the setup button is clicked, and they are refilled on every
    ''' click.
    ''' </summary>
    Public sApplPfad As String
    Public sSetupPfad As String

    Private Sub cmdAdobeReader_Click(sender As Object, e As EventArgs) Handles cmdAdobeReader.Click
        Try
            ' The label below is shown only when Process.Start returns without throwing, so a
            ' failed launch leaves it hidden.
            Process.Start("https://get.adobe.com/de/reader/")
            lblAdobeOnline.Visible = True
        Catch ex As Exception
            MsgBox("Die Internetverbindung zu:" & vbCrLf &
                   "www.adobe.com/de" & vbCrLf & "kann nicht hergestellt werden!", MsgBoxStyle.Critical, "TORVILIO-Kanalbau-Setup: Fehler")
        End Try
    End Sub

    ''' <summary>
    ''' The End statement stops the program at once, without the usual form closing events.
    ''' </summary>
    Private Sub cmdEnd_Click(sender As Object, e As EventArgs) Handles cmdEnd.Click
        End
    End Sub


    Private Sub cmdDRSK_Click(sender As Object, e As EventArgs) Handles cmdDRSK.Click
        Try

            ' The setup is looked for below the launcher's own folder, wherever it was started from.
            sApplPfad = Application.StartupPath
            ' The trailing backslash is added only when missing, so "C:\Apps" and the drive root
            ' "C:\" both end in exactly one separator.
            If Strings.Right(sApplPfad, 1) <> "\" Then sApplPfad = sApplPfad & "\"
            sSetupPfad = sApplPfad & "Setup\TORVILIO-Kanalbau-Setup\setup.exe"
            ' A missing setup.exe makes Process.Start throw, which skips the label and shows the
            ' message below.
            Process.Start(sSetupPfad)
            lblDRSKSetup.Visible = True

        Catch ex As Exception
            ' Every exception lands here, so a launch failure of any kind is reported as missing
            ' files.
            MsgBox("Die Installationsdateien für das Programm:" & vbCrLf &
                   "TORVILIO-Kanalbau" & vbCrLf &
                   "können nicht gefunden werden!", MsgBoxStyle.Critical, "TORVILIO-Kanalbau-Setup: Fehler")

        End Try
    End Sub

    Private Sub cmdRuntime_Click(sender As Object, e As EventArgs) Handles cmdRuntime.Click
        Try
            Process.Start("https://c2rsetup.officeapps.live.com/c2r/download.aspx?ProductreleaseID=AccessRuntimeRetail&language=de-de&platform=x86")
            lblRuntimeSetup.Visible = True
        Catch ex As Exception
            MsgBox("Die Internetverbindung zu:" & vbCrLf &
                   "Microsoft 365 Access Runtime" & vbCrLf &
                   "kann nicht hergestellt werden!" & vbCrLf &
                   "Suchen Sie selbst nach 'Microsoft 365 Access Runtime' von Microsoft!", MsgBoxStyle.Critical, "TORVILIO-Kanalbau-Setup: Fehler")
        End Try
    End Sub
End Class
