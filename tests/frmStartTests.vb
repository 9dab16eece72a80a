Public Class frmStartTests

    Private Const Fehler As String = "TORVILIO-Kanalbau-Setup: Fehler"
    Private Const Title As String = "^TORVILIO-Kanalbau 11 installieren$"

    ' Clicks a button of the shown form; a message box that the click opens is closed by a timer,
    ' and its title is returned (Nothing when none opened).
    Private Shared Function Click(form As frmStart, button As String) As String
        Dim title As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   For Each other As Form In Application.OpenForms
                                       If other IsNot form Then title = other.Text : other.Close() : Exit For
                                   Next
                               End Sub
        timer.Start()
        CType(form.Controls(button), Button).PerformClick()
        timer.Dispose()
        Return title
    End Function

    Private Shared Function Xdotool(arguments As String) As String
        Using p = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    Private Shared Function Windows(name As String) As String()
        Return Xdotool("search --onlyvisible --name """ & name & """").Split(vbLf)
    End Function

    ' Waits up to 30 seconds, while app runs, for a shown window whose name matches and that isn't one of before;
    ' the tests' own forms can leave windows of the same name.
    Private Shared Function WaitForNewWindow(app As Process, name As String, before As String()) As String
        Dim window As String = Nothing
        For i = 1 To 60
            window = Windows(name).Except(before).FirstOrDefault()
            If window IsNot Nothing OrElse app.HasExited Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Return window
    End Function

    ' Starts the launcher as a child process from another folder than its own and presses the keys in its window;
    ' the focus starts on cmdAdobeReader.
    Private Shared Function StartLauncherAndPress(keys As String) As Process
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LansaTro.exe") & """") With {.WorkingDirectory = Path.GetTempPath(), .UseShellExecute = False, .RedirectStandardOutput = True}
        Dim before = Windows(Title)
        Dim app = Process.Start(start)
        Dim window = WaitForNewWindow(app, Title, before)
        If window Is Nothing AndAlso Not app.HasExited Then app.Kill()
        Assert.NotNull(window)
        Threading.Thread.Sleep(2000)
        Xdotool("windowfocus --sync " & window & " key " & keys)
        Return app
    End Function

    <Fact>
    Public Sub StartsWithItsTitleAndBeendenEndsIt()
        ' Three tabs lead to cmdEnd.
        Using app = StartLauncherAndPress("Tab Tab Tab space")
            Try
                Assert.True(app.WaitForExit(20000))
                Assert.Equal(0, app.ExitCode)
            Finally
                If Not app.HasExited Then app.Kill()
            End Try
        End Using
    End Sub

    ' The download pages can't be opened here, and the test host's own folder holds no Setup folder.
    <Theory>
    <InlineData("cmdAdobeReader", "lblAdobeOnline")>
    <InlineData("cmdRuntime", "lblRuntimeSetup")>
    <InlineData("cmdDRSK", "lblDRSKSetup")>
    Public Sub ButtonWhoseTargetCantBeOpenedShowsItsErrorAndNoTick(button As String, tick As String)
        Using form As New frmStart
            form.Show()
            Assert.Equal(Fehler, Click(form, button))
            Assert.False(form.Controls(tick).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub InstallStartsTheSetupBesideTheLauncherFromAnyFolder()
        ' Mono writes a label's UTF-8 text into the Latin-1 window name, so xdotool reads the tick "ü" as "Ã¼".
        Dim ticks = Windows("^Ã¼$")
        ' Two tabs lead to cmdDRSK; the setup stand-in prints its folder.
        Using app = StartLauncherAndPress("Tab Tab space")
            Try
                Dim line = app.StandardOutput.ReadLineAsync()
                Assert.True(line.Wait(20000))
                Assert.Equal("TORVILIO-Kanalbau-Setup gestartet in " & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup", "TORVILIO-Kanalbau-Setup"), line.Result)
                Assert.NotNull(WaitForNewWindow(app, "^Ã¼$", ticks))
            Finally
                If Not app.HasExited Then app.Kill()
            End Try
        End Using
    End Sub
End Class
