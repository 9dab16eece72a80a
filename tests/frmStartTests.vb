Public Class frmStartTests

    Private Const Fehler As String = "TORVILIO-Kanalbau-Setup: Fehler"
    Private Shared ReadOnly StubsDir As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))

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

    <Fact>
    Public Sub StartsWithItsTitleAndBeendenEndsIt()
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LansaTro.exe") & """") With {.WorkingDirectory = StubsDir, .UseShellExecute = False}
        Using app = Process.Start(start)
            Try
                Dim window = ""
                For i = 1 To 60
                    window = Xdotool("search --name ""^TORVILIO-Kanalbau 11 installieren$""")
                    If window <> "" OrElse app.HasExited Then Exit For
                    Threading.Thread.Sleep(500)
                Next
                Assert.NotEqual("", window)
                Threading.Thread.Sleep(2000)
                ' The focus starts on cmdAdobeReader; three tabs lead to cmdEnd.
                Xdotool("windowfocus --sync " & window.Split(vbLf)(0) & " key Tab Tab Tab space")
                Assert.True(app.WaitForExit(20000))
                Assert.Equal(0, app.ExitCode)
            Finally
                If Not app.HasExited Then app.Kill()
            End Try
        End Using
    End Sub

    <Theory>
    <InlineData("cmdAdobeReader", "lblAdobeOnline")>
    <InlineData("cmdRuntime", "lblRuntimeSetup")>
    Public Sub DownloadThatCantBeOpenedShowsItsErrorAndNoTick(button As String, tick As String)
        Using form As New frmStart
            form.Show()
            Assert.Equal(Fehler, Click(form, button))
            Assert.False(form.Controls(tick).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub InstallStartsTheSetupBelowTheCurrentDirectoryOrShowsItsError()
        Dim before = CurDir()
        Dim empty = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            Using form As New frmStart
                form.Show()
                ChDir(StubsDir)
                Assert.Null(Click(form, "cmdDRSK"))
                Assert.True(form.Controls("lblDRSKSetup").Visible)
                Assert.Equal(StubsDir & "\Setup\TORVILIO-Kanalbau-Setup\setup.exe", form.sAccRuntime)
            End Using
            Using form As New frmStart
                form.Show()
                ChDir(empty)
                Assert.Equal(Fehler, Click(form, "cmdDRSK"))
                Assert.False(form.Controls("lblDRSKSetup").Visible)
            End Using
        Finally
            ChDir(before)
            Directory.Delete(empty)
        End Try
    End Sub
End Class
