Imports System.IO
Imports Xunit

Public Class LauncherTests

    ''' <summary>
    ''' A licence in the 36-character GUID form. ALicenceOfAnotherLengthEndsTheStart uses "123"
    ''' instead.
    ''' </summary>
    Public Const Licence As String = "3f2504e0-4f89-11d3-9a0c-0305e82c3301"

    <Fact>
    Public Sub OfflineStartWritesTheUserOptionsAndHandsOver()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(Licence)
            run.SetConfig("RunOffline", "True")
            ' The launcher is expected to copy these config values into the user options file in
            ' isolated storage.
            run.SetConfig("CalvavioNovaToday", "2026-12-01")
            run.RunLauncher()
            ' RunLauncher waits only for the launcher to end, so the test polls until the main
            ' program's process and window both exist.
            Assert.True(Sandbox.WaitFor(AddressOf run.FrameworkStarted, 20000), "the main program was not started")
            Dim options As String = run.IsoSettings("CalvavioFrameWork.frmUserOptions.config")
            Assert.Contains("CalvavioNovaToday=2026-12-01", options)
            Assert.Contains("RunOffline=True", options)
            ' Expected even though the test sets no such config value.
            Assert.Contains("ShowProxySettings=False", options)
            Assert.Contains("LicenseNumber=" & Licence, run.IsoSettings("license.config"))
        End Using
    End Sub

    <Fact>
    Public Sub ASecondStartEndsWhileCalvavioStartIsOpenUnlessMoreInstancesAreAllowed()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(Licence)
            run.SetConfig("RunOffline", "True")
            run.RunLauncher()
            Sandbox.WaitWindow("Calvavio Start")
            Dim options As String = run.IsoFile("CalvavioFrameWork.frmUserOptions.config")
            ' The window "Calvavio Start" is now open. With the options file deleted, a second
            ' start that went on would write it again.
            File.Delete(options)
            run.RunLauncher()
            ' Nothing here shows the second launcher ended before writing options. A count of 1
            ' shows it started no second main program.
            Assert.Null(run.IsoFile("CalvavioFrameWork.frmUserOptions.config"))
            Assert.Equal(1, run.FrameworkCount())

            ' Putting the file back with chkAllowMultipleInstances=True lets the next start go on
            ' while the window is still open.
            File.WriteAllText(options, "chkAllowMultipleInstances=True" & vbLf)
            run.RunLauncher()
            Assert.True(Sandbox.WaitFor(Function() run.FrameworkCount() = 2, 20000))
        End Using
    End Sub

    <Fact>
    Public Sub ASavedLicenceIsReadBackWithoutAPrompt()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(Licence)
            run.SetConfig("RunOffline", "True")
            run.RunLauncher()
            ' The open window would end the next start at once. With the registry deleted, only
            ' what the first start saved can supply the licence.
            run.EndFramework()
            Directory.Delete(run.Registry, True)
            run.RunLauncher()
            Assert.True(Sandbox.WaitFor(AddressOf run.FrameworkStarted, 20000), "the main program was not started")
        End Using
    End Sub

    <Fact>
    Public Sub ALicenceOfAnotherLengthEndsTheStart()
        Using run As New Sandbox()
            run.SetConfig("RunOffline", "True")
            ' Started without waiting, because the launcher stays open while its prompts are
            ' answered below.
            Dim launcher As Process = run.StartLauncher()
            Dim prompt As String = Sandbox.WaitWindow("Licensnummer")
            ' The splash shows behind the prompt, with the program's version.
            Sandbox.WaitWindow("Start")
            Sandbox.WaitWindow("1.0")
            ' "123" is not the 36-character length. The window titled "Calvavio Start" that
            ' follows is answered with Enter only.
            Sandbox.Answer(prompt, "123")
            Sandbox.Answer(Sandbox.WaitWindow("Calvavio Start"), "")
            Assert.True(launcher.WaitForExit(20000), "the launcher did not end")
            Assert.False(run.FrameworkStarted())
            ' The rejected licence must not be saved.
            Assert.DoesNotContain("123", run.IsoSettings("license.config"))
        End Using
    End Sub

    <Fact>
    Public Sub AnInstallFolderTheUserCannotWriteInEndsTheStart()
        Using run As New Sandbox()
            ' Run as nobody, who cannot write in the install folder. The message box must appear
            ' and the main program must never start.
            Dim launcher As Process = run.StartLauncherAsNobody()
            ' Mono writes the "ä" of the title into WM_NAME in more bytes than one, so the pattern
            ' leaves it open.
            Sandbox.Answer(Sandbox.WaitWindow("Calvavio Start, r.*ttigheter saknas"), "")
            Assert.True(launcher.WaitForExit(20000), "the launcher did not end")
            Assert.Equal(0, run.FrameworkCount())
        End Using
    End Sub

End Class
