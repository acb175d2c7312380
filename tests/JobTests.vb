''' <summary>
''' One test for each job in shared/JOBS.md, run against the real form, Mono's registry store in a
''' folder of the test's own, and a game folder made by stubs/install-game.sh.
''' </summary>
Public Class JobTests

    Shared ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "ts3lc-tests-" & Process.GetCurrentProcess().Id)
    Shared ReadOnly Exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TheSims3LanguageChanger.exe")
    Const MainTitle As String = "The Sims 3 Language Changer"

    Shared Sub New()
        ' The forms shown inside this process read the store named here.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Install("inproc", "pt-BR", "pt-BR", "en-EN", "de-DE"))
    End Sub

    ''' <summary>Runs the installer stand-in into a new folder (with no locale, it leaves the store
    ''' empty); returns the registry store.</summary>
    Shared Function Install(name As String, locale As String, ParamArray codes As String()) As String
        Dim registry = Path.Combine(Root, name, "registry")
        Directory.CreateDirectory(registry)
        If locale IsNot Nothing Then
            Dim script = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "install-game.sh")
            Dim info As New ProcessStartInfo("bash", """" & script & """ """ & Path.Combine(Root, name, "game") & """ " & locale & " " & String.Join(" ", codes)) With {.UseShellExecute = False}
            info.EnvironmentVariables("MONO_REGISTRY_PATH") = registry
            Using p = Process.Start(info)
                p.WaitForExit()
                Assert.Equal(0, p.ExitCode)
            End Using
        End If
        Return registry
    End Function

    Shared Function Locale(registry As String) As String
        Return XDocument.Load(Path.Combine(registry, "LocalMachine", "software", "sims", "the sims 3", "values.xml")).Descendants("value").Single(Function(v) v.@name = "Locale").Value
    End Function

    ''' <summary>Starts the built program on that store, lets drive work its windows, then checks
    ''' that the program ended; ends it where it did not.</summary>
    Shared Sub Run(registry As String, drive As Action)
        Dim info As New ProcessStartInfo("mono", """" & Exe & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("MONO_REGISTRY_PATH") = registry
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(info)
            Try
                drive()
                Assert.True(p.WaitForExit(30000), "the program did not end")
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>Runs xdotool for 30 s at most; returns what it printed.</summary>
    Shared Function XDo(args As String) As String
        Dim info As New ProcessStartInfo("timeout", "30 xdotool " & args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>Waits for a shown window of that title; returns its id.</summary>
    Shared Function WaitFor(title As String) As String
        Return XDo("search --sync --onlyvisible --name ""^" & title & "$""").Split(ControlChars.Lf).First()
    End Function

    Shared Sub Click(title As String)
        XDo("mousemove --window " & WaitFor(title) & " 5 5 click 1")
    End Sub

    Shared Sub WithShownForm(check As Action(Of Form))
        Dim form As New The_Sims_3_Language_Changer.TheSims3LanguageChanger()
        form.Show()
        Application.DoEvents()
        Try
            check(form)
        Finally
            form.Dispose()
            Application.DoEvents()
        End Try
    End Sub

    <Fact>
    Sub StartSelectsCurrentLanguageAndEnablesOnlyInstalledOnes()
        WithShownForm(
            Sub(form)
                Dim buttons = form.Controls.OfType(Of RadioButton)().ToList()
                Assert.Equal(17, buttons.Count)
                Assert.Equal({"pt-BR"}, buttons.Where(Function(b) b.Checked).Select(Function(b) CStr(b.Tag)))
                Assert.Equal({"de-DE", "en-EN", "pt-BR"}, buttons.Where(Function(b) b.Enabled).Select(Function(b) CStr(b.Tag)).OrderBy(Function(t) t))
            End Sub)
    End Sub

    <Fact>
    Sub FlagClickFocusesItsLanguageUnlessDisabled()
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        WithShownForm(
            Sub(form)
                onClick.Invoke(form.Controls("pct4"), {EventArgs.Empty})
                Assert.Same(form.Controls("rdb4"), form.ActiveControl)
                ' fr-FR is not installed: its flag leaves the focus where it was.
                onClick.Invoke(form.Controls("pct7"), {EventArgs.Empty})
                Assert.Same(form.Controls("rdb4"), form.ActiveControl)
            End Sub)
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData("pt-BR")>
    Sub StartWithoutGameShowsErrorAndEnds(installedLocale As String)
        ' Nothing: no key at all. pt-BR: the key is there, but no language and so no bin folder.
        Run(Install("nogame-" & If(installedLocale, "nokey"), installedLocale),
            Sub()
                Dim box = WaitFor("Error")
                Assert.Equal("", XDo("search --onlyvisible --name ""^" & MainTitle & "$"""))
                XDo("key --window " & box & " Return")
            End Sub)
    End Sub

    <Theory>
    <InlineData("OK", "en-EN")>
    <InlineData("Cancel", "pt-BR")>
    Sub OkWritesCheckedLanguageCancelLeavesItAndBothEnd(button As String, expected As String)
        Dim registry = Install(button, "pt-BR", "pt-BR", "en-EN")
        Run(registry, Sub()
                          Click("English")
                          Click(button)
                      End Sub)
        Assert.Equal(expected, Locale(registry))
    End Sub

    <Fact>
    Sub OkWithNoLanguageCheckedKeepsLocaleAndStaysOpen()
        ' ja-JP has no button, and no listed language is installed: every button is off and unchecked.
        Dim registry = Install("none", "ja-JP", "ja-JP")
        Run(registry, Sub()
                          Click("OK")
                          Click("Cancel")
                      End Sub)
        Assert.Equal("ja-JP", Locale(registry))
    End Sub

    <Fact>
    Sub AboutLinkOpensAboutBox()
        Run(Install("about", "pt-BR", "pt-BR"),
            Sub()
                WaitFor(MainTitle)
                Click("About")
                ' The box is a top-level window; the link of the same name is not.
                Dim box = XDo("search --sync --onlyvisible --maxdepth 1 --name ""^About$""")
                Assert.NotEqual("", box)
                XDo("key --window " & box & " Return")
                For tries = 1 To 300
                    If XDo("search --onlyvisible --maxdepth 1 --name ""^About$""") = "" Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Click("Cancel")
            End Sub)
    End Sub
End Class
